Option Strict Off
Option Explicit On

Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ομάδα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΟμάδαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ομάδα' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΟμάδαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 1' in table 'Ασκήσεις επιλογής του σωστού' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_1α() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1αColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_1α() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1αColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_1β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1βColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1β' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_1β() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1βColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1β' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_1γ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1γColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1γ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_1γ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1γColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1γ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_1δ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1δColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1δ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_1δ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1δColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1δ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 2' in table 'Ασκήσεις επιλογής του σωστού' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_2α() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2αColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_2α() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2αColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_2β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2βColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2β' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_2β() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2βColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2β' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_2γ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2γColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2γ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_2γ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2γColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2γ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_2δ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2δColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2δ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_2δ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2δColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2δ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 3' in table 'Ασκήσεις επιλογής του σωστού' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3α() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3αColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_3α() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3αColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3βColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3β' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_3β() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3βColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3β' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3γ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3γColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3γ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_3γ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3γColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3γ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3δ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3δColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3δ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_3δ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3δColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3δ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 4' in table 'Ασκήσεις επιλογής του σωστού' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_4α() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4αColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_4α() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4αColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4α' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_4β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4βColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4β' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4βColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
