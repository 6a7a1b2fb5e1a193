Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord1ANull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord1ANull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord1BNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord1BNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord1CNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord1CNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord1DNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord1DNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord1ENull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord1ENull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word1EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord2ANull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord2ANull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord2BNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord2BNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord2CNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord2CNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord2DNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord2DNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord2ENull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord2ENull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word2EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord3ANull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord3ANull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord3BNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord3BNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord3CNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord3CNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord3DNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord3DNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord3ENull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord3ENull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word3EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord4ANull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord4ANull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord4BNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord4BNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord4CNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord4CNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord4DNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord4DNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord4ENull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord4ENull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word4EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord5ANull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord5ANull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord5BNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord5BNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord5CNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord5CNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord5DNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord5DNull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWord5ENull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWord5ENull()
            Me(Me.tableΑσκήσεις_συμπλήρωσης_κενού.Word5EColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
