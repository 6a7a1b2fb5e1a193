Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3βColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3β' in table 'Ασκήσεις επιλογής του σωστού' is DB"& _ 
                            "Null.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_3ε() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3εColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3εColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕνότηταNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΕνότηταColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕνότηταNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΕνότηταColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΟμάδαNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΟμάδαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΟμάδαNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΟμάδαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_1Null()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_1αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_1αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_1αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_1αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_1βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_1βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_1βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_1βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_1γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_1γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_1γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_1γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_1δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_1δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_1δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_1δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_1δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_1δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_2Null()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_2αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_2αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_2αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_2αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_2βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_2βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_2βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_2βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_2γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_2γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_2γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_2γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_2δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_2δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_2δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_2δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_2δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_2δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_3Null()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_3αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_3αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_3αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_3αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_3βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_3βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_3βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_3βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_3γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_3γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_3γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_3γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_3δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_3δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_3δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_3δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_3δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_4Null()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_4αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_4αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_4αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_4αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_4βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_4βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_4βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_4βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_4γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_4γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_4γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_4γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_4δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_4δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_4δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_4δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_4εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_4εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_4εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_4εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4εColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_4εNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4εColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_5Null()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Ερώτηση_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_5αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_5αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_5αNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5αColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_5αNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5αColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_5βNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5βColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_5βNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5βColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_5β_Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5β_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_5β_Null()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5β_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_5γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_5γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_5γNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5γColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_5γNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5γColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_5δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_5δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΈλεγχος_5δNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5δColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΈλεγχος_5δNull()
            Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_5δColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_5εNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_επιλογής_του_σωστού.Απάντηση_5εColumn)
        End Function
        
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
    
End Class
