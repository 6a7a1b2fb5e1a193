Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Ασκήσεις_Σωστού_ΛάθουςRow
        Inherits Global.System.Data.DataRow
        
        Private _tableΑσκήσεις_Σωστού_Λάθους As _Ασκήσεις_Σωστού_ΛάθουςDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableΑσκήσεις_Σωστού_Λάθους = CType(Me.Table,_Ασκήσεις_Σωστού_ΛάθουςDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός_άσκησης() As Integer
            Get
                Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Κωδικός_άσκησηςColumn),Integer)
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Κωδικός_άσκησηςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ενότητα() As String
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.ΕνότηταColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ενότητα' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.ΕνότηταColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ομάδα() As String
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.ΟμάδαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ομάδα' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.ΟμάδαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_1() As String
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 1' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_2() As String
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 2' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_3() As String
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 3' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_3() As Boolean
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_4() As String
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 4' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_4() As Boolean
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 4' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ερώτηση_5() As String
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 5' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_5() As Boolean
            Get
                Try 
                    Return CType(Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 5' in table 'Ασκήσεις Σωστού-Λάθους' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕνότηταNull() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.ΕνότηταColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕνότηταNull()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.ΕνότηταColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΟμάδαNull() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.ΟμάδαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΟμάδαNull()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.ΟμάδαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_1Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_1Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_1Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_1Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_2Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_2Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_2Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_2Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_3Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_3Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_3Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_3Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_4Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_4Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_4Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_4Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕρώτηση_5Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕρώτηση_5Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Ερώτηση_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_5Null() As Boolean
            Return Me.IsNull(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_5Null()
            Me(Me._tableΑσκήσεις_Σωστού_Λάθους.Απάντηση_5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Εισαγωγή_ΜαθητώνRow
        Inherits Global.System.Data.DataRow
        
        Private tableΕισαγωγή_Μαθητών As Εισαγωγή_ΜαθητώνDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΕισαγωγή_Μαθητών = CType(Me.Table,Εισαγωγή_ΜαθητώνDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός_μαθητή() As Integer
            Get
                Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Κωδικός_μαθητήColumn),Integer)
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Κωδικός_μαθητήColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Επώνυμο() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.ΕπώνυμοColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Επώνυμο' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.ΕπώνυμοColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Όνομα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.ΌνομαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Όνομα' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.ΌνομαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πατρώνυμο() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.ΠατρώνυμοColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πατρώνυμο' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.ΠατρώνυμοColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Τάξη() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.ΤάξηColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Τάξη' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.ΤάξηColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτο() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.ΦωτοColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτο' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.ΦωτοColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lesson_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Lesson_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lesson 1' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Lesson_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_A1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_A1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period A1' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_B1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_B1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period B1' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_C1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_C1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period C1' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Final_Exams_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Exams 1' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Final_Grade_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Grade 1' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lesson_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Lesson_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lesson 2' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Lesson_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_A2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_A2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period A2' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_B2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_B2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period B2' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_C2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_C2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period C2' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Final_Exams_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Exams 2' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Final_Grade_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Grade 2' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lesson_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Lesson_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lesson 3' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Lesson_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_A3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_A3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period A3' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_B3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_B3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period B3' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period_C3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Period_C3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period C3' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Period_C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Final_Exams_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Exams 3' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Final_Grade_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Grade 3' in table 'Εισαγωγή Μαθητών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕπώνυμοNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.ΕπώνυμοColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕπώνυμοNull()
            Me(Me.tableΕισαγωγή_Μαθητών.ΕπώνυμοColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΌνομαNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.ΌνομαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΌνομαNull()
            Me(Me.tableΕισαγωγή_Μαθητών.ΌνομαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠατρώνυμοNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.ΠατρώνυμοColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠατρώνυμοNull()
            Me(Me.tableΕισαγωγή_Μαθητών.ΠατρώνυμοColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΤάξηNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.ΤάξηColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΤάξηNull()
            Me(Me.tableΕισαγωγή_Μαθητών.ΤάξηColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτοNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.ΦωτοColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτοNull()
            Me(Me.tableΕισαγωγή_Μαθητών.ΦωτοColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailNull()
            Me(Me.tableΕισαγωγή_Μαθητών.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPhoneNull()
            Me(Me.tableΕισαγωγή_Μαθητών.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLesson_1Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Lesson_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLesson_1Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Lesson_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_A1Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_A1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_A1Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_A1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_B1Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_B1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_B1Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_B1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_C1Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_C1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_C1Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_C1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinal_Exams_1Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Final_Exams_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinal_Exams_1Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinal_Grade_1Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Final_Grade_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinal_Grade_1Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLesson_2Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Lesson_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLesson_2Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Lesson_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_A2Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_A2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_A2Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_A2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_B2Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_B2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_B2Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_B2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_C2Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_C2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_C2Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_C2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinal_Exams_2Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Final_Exams_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinal_Exams_2Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinal_Grade_2Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Final_Grade_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinal_Grade_2Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLesson_3Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Lesson_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLesson_3Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Lesson_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_A3Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_A3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_A3Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_A3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_B3Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_B3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_B3Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_B3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriod_C3Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Period_C3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriod_C3Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Period_C3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinal_Exams_3Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Final_Exams_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinal_Exams_3Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Final_Exams_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinal_Grade_3Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_Μαθητών.Final_Grade_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinal_Grade_3Null()
            Me(Me.tableΕισαγωγή_Μαθητών.Final_Grade_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetΕισαγωγή_εξέτασηςRows() As Εισαγωγή_εξέτασηςRow()
            If (Me.Table.ChildRelations("Εισαγωγή Μαθητών_Εισαγωγή εξέτασης") Is Nothing) Then
                Return New Εισαγωγή_εξέτασηςRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Εισαγωγή Μαθητών_Εισαγωγή εξέτασης")),Εισαγωγή_εξέτασηςRow())
            End If
        End Function
        
    End Class
    
End Class
