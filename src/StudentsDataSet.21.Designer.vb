Option Strict Off
Option Explicit On

Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_5εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_5εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_5εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_1εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_1εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_1εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_1εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_2εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_2εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_2εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_2εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_3εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_3εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_3εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_3εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3εColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ασκήσεις_συμπλήρωσης_κενούRow
        Inherits Global.System.Data.DataRow
        
        Private tableΑσκήσεις_συμπλήρωσης_κενού As Ασκήσεις_συμπλήρωσης_κενούDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΑσκήσεις_συμπλήρωσης_κενού = CType(Me.Table,Ασκήσεις_συμπλήρωσης_κενούDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός_άσκησης() As Integer
            Get
                Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Κωδικός_άσκησηςColumn),Integer)
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Κωδικός_άσκησηςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ενότητα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΕνότηταColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ενότητα' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΕνότηταColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ομάδα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΟμάδαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ομάδα' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.ΟμάδαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 1' in table 'Ασκήσεις συμπλήρωσης κενού' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1' in table 'Ασκήσεις συμπλήρωσης κενού' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 2' in table 'Ασκήσεις συμπλήρωσης κενού' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2' in table 'Ασκήσεις συμπλήρωσης κενού' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 3' in table 'Ασκήσεις συμπλήρωσης κενού' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3' in table 'Ασκήσεις συμπλήρωσης κενού' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 4' in table 'Ασκήσεις συμπλήρωσης κενού' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4' in table 'Ασκήσεις συμπλήρωσης κενού' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 5' in table 'Ασκήσεις συμπλήρωσης κενού' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Ερώτηση_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5' in table 'Ασκήσεις συμπλήρωσης κενού' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Απάντηση_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word1A() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1A' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Word1B() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word1E' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2A' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word2E' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3A' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3B' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3C' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Word3D' in table 'Ασκήσεις συμπλήρωσης κενού' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3DColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
