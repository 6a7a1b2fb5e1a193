Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Εισαγωγή_εξέτασηςRow
        Inherits Global.System.Data.DataRow
        
        Private tableΕισαγωγή_εξέτασης As Εισαγωγή_εξέτασηςDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΕισαγωγή_εξέτασης = CType(Me.Table,Εισαγωγή_εξέτασηςDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός_εξέτασης() As Integer
            Get
                Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Κωδικός_εξέτασηςColumn),Integer)
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Κωδικός_εξέτασηςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Κωδικός_μαθητή() As Integer
            Get
                Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Κωδικός_μαθητήColumn),Integer)
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Κωδικός_μαθητήColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Επώνυμο() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.ΕπώνυμοColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Επώνυμο' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.ΕπώνυμοColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Όνομα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.ΌνομαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Όνομα' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.ΌνομαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ημερομηνία() As Date
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.ΗμερομηνίαColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ημερομηνία' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.ΗμερομηνίαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Σωστό_Λάθος() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης._Σωστό_ΛάθοςColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Σωστό-Λάθος' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης._Σωστό_ΛάθοςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Αντιστοίχηση() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.ΑντιστοίχησηColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Αντιστοίχηση' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.ΑντιστοίχησηColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Επιλογή_σωστού() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Επιλογή_σωστούColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Επιλογή σωστού' in table 'Εισαγωγή εξέτασης' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Επιλογή_σωστούColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Συμπλήρωση_κενού() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Συμπλήρωση_κενούColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Συμπλήρωση κενού' in table 'Εισαγωγή εξέτασης' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Συμπλήρωση_κενούColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Προφορική_εξέταση() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Προφορική_εξέτασηColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Προφορική εξέταση' in table 'Εισαγωγή εξέτασης' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Προφορική_εξέτασηColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Γραπτό_διαγώνισμα() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Γραπτό_διαγώνισμαColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Γραπτό διαγώνισμα' in table 'Εισαγωγή εξέτασης' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Γραπτό_διαγώνισμαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Γραπτό_τέστ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Γραπτό_τέστColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Γραπτό τέστ' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Γραπτό_τέστColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτοκουίζ_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτοκουίζ 1' in table 'Εισαγωγή εξέτασης' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Φωτοκουίζ_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Φωτοκουίζ 2' in table 'Εισαγωγή εξέτασης' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Φωτοκουίζ_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ενότητα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.ΕνότηταColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ενότητα' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.ΕνότηταColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ομάδα() As String
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.ΟμάδαColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ομάδα' in table 'Εισαγωγή εξέτασης' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.ΟμάδαColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Total_Score__() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης._Total_Score__Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Score %' in table 'Εισαγωγή εξέτασης' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης._Total_Score__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Score_20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableΕισαγωγή_εξέτασης.Total_Score_20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Score 20' in table 'Εισαγωγή εξέτασης' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableΕισαγωγή_εξέτασης.Total_Score_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΕπώνυμοNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.ΕπώνυμοColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΕπώνυμοNull()
            Me(Me.tableΕισαγωγή_εξέτασης.ΕπώνυμοColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΌνομαNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.ΌνομαColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetΌνομαNull()
            Me(Me.tableΕισαγωγή_εξέτασης.ΌνομαColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsΗμερομηνίαNull() As Boolean
            Return Me.IsNull(Me.tableΕισαγωγή_εξέτασης.ΗμερομηνίαColumn)
        End Function
        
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
        
    End Class
    
End Class
