Partial Public Class GarnoNorSettingsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysManRow
        Inherits Global.System.Data.DataRow
        
        Private tableSysMan As SysManDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.mon2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.mon2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.thu1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.thu1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.thu1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.thu1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.thu2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.thu2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.thu2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.thu2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.fri1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.fri1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.fri1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.fri1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.fri2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.fri2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.fri2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.fri2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sat1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sat1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sat1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sat1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sat2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2on' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sat2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sat2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2off' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sat2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sun1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sun1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sun1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sun1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sun2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sun2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.sun2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.sun2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.mon1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.mon1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.mon1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.mon1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.mon2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.mon2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.mon2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.mon2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.tue2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.tue2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.wed2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.wed2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.thu1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.thu1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.thu1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1off2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.thu1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysMan.thu2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2on2' in table 'SysMan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysMan.thu2on2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
