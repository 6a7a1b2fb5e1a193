Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Right_Scanning_AnswersRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC4C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC4CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC4C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC4CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC4D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC4DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC4D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC4DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC4E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC4EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC4E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC4EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC5A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC5AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC5A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC5AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC5B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC5BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC5B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC5BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC5C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC5CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC5C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC5CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC5D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC5DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC5D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC5DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MC5E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MC5EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC5E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MC5EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW1A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW1AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW1A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW1B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW1BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW1B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW1BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW1C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW1CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW1C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW1CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW1D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW1DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW1D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW1DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW1E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW1EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW1E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW1EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW2A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW2AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW2A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW2B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW2BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW2C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW2CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW2D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW2DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW2D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW2DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW2E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW2EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW2E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW2EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW3A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW3AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW3A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW3B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW3BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW3B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW3BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW3C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW3CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW3C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW3CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW3D() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW3DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW3D' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW3DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW3E() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW3EColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW3E' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW3EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW4A() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW4AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW4A' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW4AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW4B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW4BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW4B' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW4BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW4C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.FW4CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW4C' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.FW4CColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
