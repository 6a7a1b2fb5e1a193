Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Right_Scanning_AnswersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF3T() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF3TColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF3T' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF3TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF3F() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF3FColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF3F' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF3FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF4T() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF4TColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF4T' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF4TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF4F() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF4FColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF4F' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF4FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF5T() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF5TColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF5T' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF5TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF5F() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF5FColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF5F' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF5FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCA1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCA1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCA1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCA2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCA2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCA2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCA3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCA3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCA3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCA4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCA4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCA4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATCA5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.MATCA5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATCA5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.MATCA5Column) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
