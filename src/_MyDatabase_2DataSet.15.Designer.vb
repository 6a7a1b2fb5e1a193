Partial Public Class _MyDatabase_2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_3β() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3βColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3β' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3γ' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3γ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3δ' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3δ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 4' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4α' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4α' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4β' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_4β() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4βColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4β' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_4γ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4γColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4γ' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_4γ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4γColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4γ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_4δ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4δColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4δ' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_4δ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4δColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4δ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_4ε() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4εColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4ε' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_4ε() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4εColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 5' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_5α() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5αColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5α' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_5α() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5αColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5α' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5αColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_5β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5βColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5β' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5βColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_5β_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5β_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5β ' in table 'Ασκήσεις επιλογής του σωστού' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5β_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_5γ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5γColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5γ' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_5γ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5γColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5γ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5γColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_5δ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5δColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5δ' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_5δ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5δColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5δ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5δColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_5ε() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5εColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5ε' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_5ε() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5εColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_1ε() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1εColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1ε' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_1ε() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1εColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_2ε() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2εColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2ε' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_2ε() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2εColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3ε() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3εColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3ε' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3εColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
