Partial Public Class _MyDatabase_2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_συμπλήρωσης_κενούRow
        Inherits Global.System.Data.DataRow
        
        Private tableΑσκήσεις_συμπλήρωσης_κενού As Ασκήσεις_συμπλήρωσης_κενούDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word1B() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word1C() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word1D() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word1E() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1EColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1E' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word2A() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2A' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word2B() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word2C() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word2D() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word2E() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2EColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2E' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word3A() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3A' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word3B() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word3C() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word3D() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word3E() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3EColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3E' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word4A() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word4A' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word4B() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word4B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word4C() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word4C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word4D() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word4D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word4E() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4EColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word4E' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word5A() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word5A' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word5B() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word5B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word5C() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word5C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word5D() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word5D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word5E() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5EColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word5E' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕνότηταNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΕνότηταColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕνότηταNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΕνότηταColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΟμάδαNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΟμάδαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΟμάδαNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΟμάδαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_1Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_1Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_2Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_2Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_3Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_3Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_4Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_4Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_5Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_5Null()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_5Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
