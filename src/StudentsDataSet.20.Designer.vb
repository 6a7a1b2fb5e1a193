Option Strict Off
Option Explicit On

Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Έλεγχος_4β() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_4βColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4β' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4γ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4γ' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4δ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4δ' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 4ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 5' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5α' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5α' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5β' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5β ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5γ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5γ' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5δ' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5δ' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 5ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3ε' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
        
    End Class
    
End Class
