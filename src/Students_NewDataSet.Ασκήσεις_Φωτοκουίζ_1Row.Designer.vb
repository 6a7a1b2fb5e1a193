Partial Public Class Students_NewDataSet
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
    Partial Public Class Ασκήσεις_Φωτοκουίζ_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableΑσκήσεις_Φωτοκουίζ_1 As Ασκήσεις_Φωτοκουίζ_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΑσκήσεις_Φωτοκουίζ_1 = CType(Me.Table,Ασκήσεις_Φωτοκουίζ_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός() As Integer
            Get
                Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΚωδικόςColumn),Integer)
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΚωδικόςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ενότητα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΕνότηταColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ενότητα' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΕνότηταColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ομάδα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΟμάδαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ομάδα' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΟμάδαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτο1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτο1' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτο2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτο2' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτο3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτο3' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτο4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτο4' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Όνομα1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Όνομα1' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Όνομα2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Όνομα2' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Όνομα3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Όνομα3' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Όνομα4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Όνομα4' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κενό1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Κενό1' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κενό2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Κενό2' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κενό3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Κενό3' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κενό4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Κενό4' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση1' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση2' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση3' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση4' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση5' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτο5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτο5' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Όνομα5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Όνομα5' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κενό5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Κενό5' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imloc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imloc1' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imloc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imloc2' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imloc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imloc3' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imloc4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imloc4' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imloc5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imloc5' in table 'Ασκήσεις Φωτοκουίζ 1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕνότηταNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΕνότηταColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕνότηταNull()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΕνότηταColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΟμάδαNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΟμάδαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΟμάδαNull()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.ΟμάδαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτο1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτο1Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτο2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτο2Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτο3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτο3Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτο4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτο4Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΌνομα1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΌνομα1Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΌνομα2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΌνομα2Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΌνομα3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΌνομα3Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΌνομα4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΌνομα4Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΚενό1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΚενό1Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΚενό2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΚενό2Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΚενό3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΚενό3Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΚενό4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΚενό4Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση1Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση2Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση3Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση4Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση5Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Απάντηση5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτο5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτο5Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Φωτο5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΌνομα5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΌνομα5Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Όνομα5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΚενό5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΚενό5Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Κενό5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImloc1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImloc1Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImloc2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImloc2Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImloc3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImloc3Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImloc4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImloc4Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImloc5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImloc5Null()
            Me(Me.tableΑσκήσεις_Φωτοκουίζ_1.Imloc5Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
