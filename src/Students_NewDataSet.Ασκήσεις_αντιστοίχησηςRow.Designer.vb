Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_αντιστοίχησηςRow
        Inherits Global.System.Data.DataRow
        
        Private tableΑσκήσεις_αντιστοίχησης As Ασκήσεις_αντιστοίχησηςDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΑσκήσεις_αντιστοίχησης = CType(Me.Table,Ασκήσεις_αντιστοίχησηςDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός_άσκησης() As Integer
            Get
                Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Κωδικός_άσκησηςColumn),Integer)
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Κωδικός_άσκησηςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ομάδα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.ΟμάδαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ομάδα' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.ΟμάδαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_Α() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΑColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση Α' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΑColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_Β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΒColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση Β' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΒColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_Γ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΓColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση Γ' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΓColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_Δ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΔColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση Δ' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΔColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_Ε() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΕColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση Ε' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΕColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση 1' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση 2' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση 3' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση 4' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Πρόταση_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πρόταση 5' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ενότητα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.ΕνότηταColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ενότητα' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.ΕνότηταColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_Α() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΑColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση Α' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΑColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_Β() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΒColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση Β' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΒColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_Γ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΓColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση Γ' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΓColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_Δ() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΔColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση Δ' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΔColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Απάντηση_Ε() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΕColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση Ε' in table 'Ασκήσεις αντιστοίχησης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΕColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΟμάδαNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.ΟμάδαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΟμάδαNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.ΟμάδαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_ΑNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΑColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_ΑNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΑColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_ΒNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΒColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_ΒNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΒColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_ΓNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΓColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_ΓNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΓColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_ΔNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΔColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_ΔNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΔColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_ΕNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΕColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_ΕNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_ΕColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_1Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_1Null()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_2Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_2Null()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_3Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_3Null()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_4Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_4Null()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠρόταση_5Null() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠρόταση_5Null()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Πρόταση_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕνότηταNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.ΕνότηταColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕνότηταNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.ΕνότηταColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_ΑNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΑColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_ΑNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΑColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_ΒNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΒColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_ΒNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΒColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_ΓNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΓColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_ΓNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΓColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_ΔNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΔColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_ΔNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΔColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑπάντηση_ΕNull() As Boolean
            Return Me.IsNull(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΕColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑπάντηση_ΕNull()
            Me(Me.tableΑσκήσεις_αντιστοίχησης.Απάντηση_ΕColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούRow
        Inherits Global.System.Data.DataRow
        
        Private tableΑσκήσεις_επιλογής_του_σωστού As Ασκήσεις_επιλογής_του_σωστούDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΑσκήσεις_επιλογής_του_σωστού = CType(Me.Table,Ασκήσεις_επιλογής_του_σωστούDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός__ερώτησης() As Integer
            Get
                Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Κωδικός__ερώτησηςColumn),Integer)
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Κωδικός__ερώτησηςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ενότητα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΕνότηταColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ενότητα' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΕνότηταColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ομάδα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.ΟμάδαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ομάδα' in table 'Ασκήσεις επιλογής του σωστού' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 1' in table 'Ασκήσεις επιλογής του σωστού' is D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1α' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1α' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1β' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1β' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1γ' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1γ' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 1δ' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 1δ' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 2' in table 'Ασκήσεις επιλογής του σωστού' is D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2α' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2α' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2β' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2β' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2γ' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2γ' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 2δ' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 2δ' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ερώτηση 3' in table 'Ασκήσεις επιλογής του σωστού' is D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Απάντηση 3α' in table 'Ασκήσεις επιλογής του σωστού' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Έλεγχος 3α' in table 'Ασκήσεις επιλογής του σωστού' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΑσκήσεις_επιλογής_του_σωστού.Έλεγχος_3αColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
