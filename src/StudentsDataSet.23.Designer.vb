Option Strict Off
Option Explicit On

Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Εισαγωγή_εξέτασηςRow
        Inherits Global.System.Data.DataRow
        
        Private tableΕισαγωγή_εξέτασης As Εισαγωγή_εξέτασηςDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΗμερομηνίαNull()
            Me(Me.tableΕισαγωγή_εξέτασης.ΗμερομηνίαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Σωστό_ΛάθοςNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης._Σωστό_ΛάθοςColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Σωστό_ΛάθοςNull()
            Me(Me.tableΕισαγωγή_εξέτασης._Σωστό_ΛάθοςColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΑντιστοίχησηNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.ΑντιστοίχησηColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΑντιστοίχησηNull()
            Me(Me.tableΕισαγωγή_εξέτασης.ΑντιστοίχησηColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕπιλογή_σωστούNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Επιλογή_σωστούColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕπιλογή_σωστούNull()
            Me(Me.tableΕισαγωγή_εξέτασης.Επιλογή_σωστούColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΣυμπλήρωση_κενούNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Συμπλήρωση_κενούColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΣυμπλήρωση_κενούNull()
            Me(Me.tableΕισαγωγή_εξέτασης.Συμπλήρωση_κενούColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΠροφορική_εξέτασηNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Προφορική_εξέτασηColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΠροφορική_εξέτασηNull()
            Me(Me.tableΕισαγωγή_εξέτασης.Προφορική_εξέτασηColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΓραπτό_διαγώνισμαNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Γραπτό_διαγώνισμαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΓραπτό_διαγώνισμαNull()
            Me(Me.tableΕισαγωγή_εξέτασης.Γραπτό_διαγώνισμαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΓραπτό_τέστNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Γραπτό_τέστColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΓραπτό_τέστNull()
            Me(Me.tableΕισαγωγή_εξέτασης.Γραπτό_τέστColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτοκουίζ_1Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτοκουίζ_1Null()
            Me(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΦωτοκουίζ_2Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΦωτοκουίζ_2Null()
            Me(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕνότηταNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.ΕνότηταColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕνότηταNull()
            Me(Me.tableΕισαγωγή_εξέτασης.ΕνότηταColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΟμάδαNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.ΟμάδαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΟμάδαNull()
            Me(Me.tableΕισαγωγή_εξέτασης.ΟμάδαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Total_Score__Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης._Total_Score__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Total_Score__Null()
            Me(Me.tableΕισαγωγή_εξέτασης._Total_Score__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotal_Score_20Null() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.Total_Score_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotal_Score_20Null()
            Me(Me.tableΕισαγωγή_εξέτασης.Total_Score_20Column) = Global.System.Convert.DBNull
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Exams 1' in table 'Εισαγωγή Μαθητών' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Grade 1' in table 'Εισαγωγή Μαθητών' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Exams 2' in table 'Εισαγωγή Μαθητών' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final Grade 2' in table 'Εισαγωγή Μαθητών' is DBNull"& _ 
                            ".", e)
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
        
    End Class
    
End Class
