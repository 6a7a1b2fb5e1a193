Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Εισαγωγή_ΜαθητώνDataTable
        Inherits Global.System.Data.TypedTableBase(Of Εισαγωγή_ΜαθητώνRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Κωδικός_μαθητήColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚωδικός_μαθητή
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΕπώνυμοColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕπώνυμο
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΌνομαColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΌνομα
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΠατρώνυμοColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠατρώνυμο
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΤάξηColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΤάξη
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΦωτοColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτο
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lesson_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLesson_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_A1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_C1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Final_Exams_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinal_Exams_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Final_Grade_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinal_Grade_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lesson_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLesson_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_B2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_C2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Final_Exams_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinal_Exams_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Final_Grade_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinal_Grade_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lesson_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLesson_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_A3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_B3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_B3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Period_C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod_C3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Final_Exams_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinal_Exams_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Final_Grade_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinal_Grade_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Εισαγωγή_ΜαθητώνRow
            Get
                Return CType(Me.Rows(index),Εισαγωγή_ΜαθητώνRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_ΜαθητώνRowChanging As Εισαγωγή_ΜαθητώνRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_ΜαθητώνRowChanged As Εισαγωγή_ΜαθητώνRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_ΜαθητώνRowDeleting As Εισαγωγή_ΜαθητώνRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_ΜαθητώνRowDeleted As Εισαγωγή_ΜαθητώνRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddΕισαγωγή_ΜαθητώνRow(ByVal row As Εισαγωγή_ΜαθητώνRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddΕισαγωγή_ΜαθητώνRow( _
                    ByVal Κωδικός_μαθητή As Integer,  _
                    ByVal Επώνυμο As String,  _
                    ByVal Όνομα As String,  _
                    ByVal Πατρώνυμο As String,  _
                    ByVal Τάξη As String,  _
                    ByVal Φωτο() As Byte,  _
                    ByVal Email As String,  _
                    ByVal Phone As String,  _
                    ByVal Lesson_1 As String,  _
                    ByVal Period_A1 As String,  _
                    ByVal Period_B1 As String,  _
                    ByVal Period_C1 As String,  _
                    ByVal Final_Exams_1 As String,  _
                    ByVal Final_Grade_1 As String,  _
                    ByVal Lesson_2 As String,  _
                    ByVal Period_A2 As String,  _
                    ByVal Period_B2 As String,  _
                    ByVal Period_C2 As String,  _
                    ByVal Final_Exams_2 As String,  _
                    ByVal Final_Grade_2 As String,  _
                    ByVal Lesson_3 As String,  _
                    ByVal Period_A3 As String,  _
                    ByVal Period_B3 As String,  _
                    ByVal Period_C3 As String,  _
                    ByVal Final_Exams_3 As String,  _
                    ByVal Final_Grade_3 As String) As Εισαγωγή_ΜαθητώνRow
            Dim rowΕισαγωγή_ΜαθητώνRow As Εισαγωγή_ΜαθητώνRow = CType(Me.NewRow,Εισαγωγή_ΜαθητώνRow)
            Dim ItemArray() As Object = New Object() {Κωδικός_μαθητή, Επώνυμο, Όνομα, Πατρώνυμο, Τάξη, Φωτο, Email, Phone, Lesson_1, Period_A1, Period_B1, Period_C1, Final_Exams_1, Final_Grade_1, Lesson_2, Period_A2, Period_B2, Period_C2, Final_Exams_2, Final_Grade_2, Lesson_3, Period_A3, Period_B3, Period_C3, Final_Exams_3, Final_Grade_3}
            rowΕισαγωγή_ΜαθητώνRow.ItemArray = ItemArray
            Me.Rows.Add(rowΕισαγωγή_ΜαθητώνRow)
            Return rowΕισαγωγή_ΜαθητώνRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός_μαθητή(ByVal Κωδικός_μαθητή As Integer) As Εισαγωγή_ΜαθητώνRow
            Return CType(Me.Rows.Find(New Object() {Κωδικός_μαθητή}),Εισαγωγή_ΜαθητώνRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Εισαγωγή_ΜαθητώνDataTable = CType(MyBase.Clone,Εισαγωγή_ΜαθητώνDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Εισαγωγή_ΜαθητώνDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnΚωδικός_μαθητή = MyBase.Columns("Κωδικός μαθητή")
            Me.columnΕπώνυμο = MyBase.Columns("Επώνυμο")
            Me.columnΌνομα = MyBase.Columns("Όνομα")
            Me.columnΠατρώνυμο = MyBase.Columns("Πατρώνυμο")
            Me.columnΤάξη = MyBase.Columns("Τάξη")
            Me.columnΦωτο = MyBase.Columns("Φωτο")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnLesson_1 = MyBase.Columns("Lesson 1")
            Me.columnPeriod_A1 = MyBase.Columns("Period A1")
            Me.columnPeriod_B1 = MyBase.Columns("Period B1")
            Me.columnPeriod_C1 = MyBase.Columns("Period C1")
            Me.columnFinal_Exams_1 = MyBase.Columns("Final Exams 1")
            Me.columnFinal_Grade_1 = MyBase.Columns("Final Grade 1")
            Me.columnLesson_2 = MyBase.Columns("Lesson 2")
            Me.columnPeriod_A2 = MyBase.Columns("Period A2")
            Me.columnPeriod_B2 = MyBase.Columns("Period B2")
            Me.columnPeriod_C2 = MyBase.Columns("Period C2")
            Me.columnFinal_Exams_2 = MyBase.Columns("Final Exams 2")
            Me.columnFinal_Grade_2 = MyBase.Columns("Final Grade 2")
            Me.columnLesson_3 = MyBase.Columns("Lesson 3")
            Me.columnPeriod_A3 = MyBase.Columns("Period A3")
            Me.columnPeriod_B3 = MyBase.Columns("Period B3")
            Me.columnPeriod_C3 = MyBase.Columns("Period C3")
            Me.columnFinal_Exams_3 = MyBase.Columns("Final Exams 3")
            Me.columnFinal_Grade_3 = MyBase.Columns("Final Grade 3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnΚωδικός_μαθητή = New Global.System.Data.DataColumn("Κωδικός μαθητή", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚωδικός_μαθητή)
            Me.columnΕπώνυμο = New Global.System.Data.DataColumn("Επώνυμο", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕπώνυμο)
            Me.columnΌνομα = New Global.System.Data.DataColumn("Όνομα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα)
            Me.columnΠατρώνυμο = New Global.System.Data.DataColumn("Πατρώνυμο", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠατρώνυμο)
            Me.columnΤάξη = New Global.System.Data.DataColumn("Τάξη", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΤάξη)
            Me.columnΦωτο = New Global.System.Data.DataColumn("Φωτο", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτο)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnLesson_1 = New Global.System.Data.DataColumn("Lesson 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLesson_1)
            Me.columnPeriod_A1 = New Global.System.Data.DataColumn("Period A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_A1)
            Me.columnPeriod_B1 = New Global.System.Data.DataColumn("Period B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_B1)
            Me.columnPeriod_C1 = New Global.System.Data.DataColumn("Period C1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_C1)
            Me.columnFinal_Exams_1 = New Global.System.Data.DataColumn("Final Exams 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinal_Exams_1)
            Me.columnFinal_Grade_1 = New Global.System.Data.DataColumn("Final Grade 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinal_Grade_1)
            Me.columnLesson_2 = New Global.System.Data.DataColumn("Lesson 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLesson_2)
            Me.columnPeriod_A2 = New Global.System.Data.DataColumn("Period A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_A2)
            Me.columnPeriod_B2 = New Global.System.Data.DataColumn("Period B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_B2)
            Me.columnPeriod_C2 = New Global.System.Data.DataColumn("Period C2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_C2)
            Me.columnFinal_Exams_2 = New Global.System.Data.DataColumn("Final Exams 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinal_Exams_2)
            Me.columnFinal_Grade_2 = New Global.System.Data.DataColumn("Final Grade 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinal_Grade_2)
            Me.columnLesson_3 = New Global.System.Data.DataColumn("Lesson 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLesson_3)
            Me.columnPeriod_A3 = New Global.System.Data.DataColumn("Period A3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_A3)
            Me.columnPeriod_B3 = New Global.System.Data.DataColumn("Period B3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_B3)
            Me.columnPeriod_C3 = New Global.System.Data.DataColumn("Period C3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod_C3)
            Me.columnFinal_Exams_3 = New Global.System.Data.DataColumn("Final Exams 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinal_Exams_3)
            Me.columnFinal_Grade_3 = New Global.System.Data.DataColumn("Final Grade 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinal_Grade_3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnΚωδικός_μαθητή}, true))
            Me.columnΚωδικός_μαθητή.AllowDBNull = false
            Me.columnΚωδικός_μαθητή.Unique = true
            Me.columnΕπώνυμο.MaxLength = 100
            Me.columnΌνομα.MaxLength = 100
            Me.columnΠατρώνυμο.MaxLength = 100
            Me.columnΤάξη.MaxLength = 100
            Me.columnEmail.MaxLength = 100
            Me.columnPhone.MaxLength = 100
            Me.columnLesson_1.MaxLength = 100
            Me.columnPeriod_A1.MaxLength = 100
            Me.columnPeriod_B1.MaxLength = 100
            Me.columnPeriod_C1.MaxLength = 100
            Me.columnFinal_Exams_1.MaxLength = 100
            Me.columnFinal_Grade_1.MaxLength = 100
            Me.columnLesson_2.MaxLength = 100
            Me.columnPeriod_A2.MaxLength = 100
            Me.columnPeriod_B2.MaxLength = 100
            Me.columnPeriod_C2.MaxLength = 100
            Me.columnFinal_Exams_2.MaxLength = 100
            Me.columnFinal_Grade_2.MaxLength = 100
            Me.columnLesson_3.MaxLength = 100
            Me.columnPeriod_A3.MaxLength = 100
            Me.columnPeriod_B3.MaxLength = 100
            Me.columnPeriod_C3.MaxLength = 100
            Me.columnFinal_Exams_3.MaxLength = 100
            Me.columnFinal_Grade_3.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewΕισαγωγή_ΜαθητώνRow() As Εισαγωγή_ΜαθητώνRow
            Return CType(Me.NewRow,Εισαγωγή_ΜαθητώνRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Εισαγωγή_ΜαθητώνRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Εισαγωγή_ΜαθητώνRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Εισαγωγή_ΜαθητώνRowChanged(Me, New Εισαγωγή_ΜαθητώνRowChangeEvent(CType(e.Row,Εισαγωγή_ΜαθητώνRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Εισαγωγή_ΜαθητώνRowChanging(Me, New Εισαγωγή_ΜαθητώνRowChangeEvent(CType(e.Row,Εισαγωγή_ΜαθητώνRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Εισαγωγή_ΜαθητώνRowDeleted(Me, New Εισαγωγή_ΜαθητώνRowChangeEvent(CType(e.Row,Εισαγωγή_ΜαθητώνRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Εισαγωγή_ΜαθητώνRowDeleting(Me, New Εισαγωγή_ΜαθητώνRowChangeEvent(CType(e.Row,Εισαγωγή_ΜαθητώνRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveΕισαγωγή_ΜαθητώνRow(ByVal row As Εισαγωγή_ΜαθητώνRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
