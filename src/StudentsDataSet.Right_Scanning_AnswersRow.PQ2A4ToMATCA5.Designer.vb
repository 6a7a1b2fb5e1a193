Option Strict Off
Option Explicit On

Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Right_Scanning_AnswersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2A4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2A4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2A4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2A4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2A5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2A5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2A5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2A5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2B1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2B1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2B1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2B2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2B2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2B2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2B3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2B3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2B3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2B4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2B4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2B4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2B4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2B5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2B5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2B5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2B5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2C1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2C1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2C1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2C2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2C2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2C2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2C3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2C3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2C3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2C4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2C4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2C4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2C5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2C5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2C5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2C5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2D1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2D1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2D1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2D2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2D2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2D2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2D3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2D3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2D3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2D4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2D4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2D4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2D4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2D5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2D5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2D5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2D5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2E1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2E1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2E1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2E1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2E2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2E2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2E2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2E2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2E3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2E3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2E3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2E3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2E4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2E4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2E4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2E4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2E5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2E5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2E5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2E5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF1T() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF1TColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF1T' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF1TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF1F() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF1FColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF1F' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF1FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF2T() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF2TColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF2T' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF2TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TF2F() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.TF2FColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF2F' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.TF2FColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
