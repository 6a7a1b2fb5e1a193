Option Strict Off
Option Explicit On

Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Right_Scanning_AnswersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCB1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCB1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCB1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCB2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCB2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCB2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCB3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCB3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCB3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCB4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCB4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCB4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCB4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCB5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCB5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCB5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCB5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCC1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCC1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCC1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCC2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCC2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCC2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCC3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCC3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCC3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCC3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCC4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCC4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCC4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCC4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCC5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCC5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCC5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCC5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCD1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCD1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCD1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCD2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCD2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCD2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCD3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCD3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCD3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCD4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCD4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCD4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCD5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCD5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCD5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCE1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCE1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCE1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCE2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCE2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCE2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCE3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCE3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCE3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCE4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCE4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCE4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCE5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCE5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCE5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC1A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC1AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC1A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC1B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC1BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC1B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC1BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC1C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC1CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC1C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC1CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC1D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC1DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC1D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC1DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC1E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC1EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC1E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC1EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC2A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC2AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC2A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC2B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC2BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC2C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC2CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC2D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC2DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC2D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC2DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC2E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC2EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC2E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC2EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC3A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC3AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC3A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC3B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC3BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC3B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC3BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC3C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC3CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC3C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC3CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC3D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC3DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC3D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC3DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC3E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC3EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC3E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC3EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC4A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC4AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC4A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC4AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC4B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC4BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC4B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC4BColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
