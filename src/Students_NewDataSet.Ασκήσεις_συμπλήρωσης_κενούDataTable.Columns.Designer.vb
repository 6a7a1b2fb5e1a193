Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_συμπλήρωσης_κενούDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_συμπλήρωσης_κενούRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ερώτηση_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕρώτηση_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ερώτηση_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕρώτηση_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ερώτηση_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕρώτηση_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ερώτηση_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕρώτηση_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ερώτηση_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕρώτηση_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord2C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord2D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord2E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord3D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord3E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord4B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord4C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord4D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord4E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord5B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord5D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Word5EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord5E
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ασκήσεις_συμπλήρωσης_κενούRow
            Get
                Return CType(Me.Rows(index),Ασκήσεις_συμπλήρωσης_κενούRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddΑσκήσεις_συμπλήρωσης_κενούRow(ByVal row As Ασκήσεις_συμπλήρωσης_κενούRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddΑσκήσεις_συμπλήρωσης_κενούRow( _
                    ByVal Ενότητα As String,  _
                    ByVal Ομάδα As String,  _
                    ByVal Ερώτηση_1 As String,  _
                    ByVal Απάντηση_1 As String,  _
                    ByVal Ερώτηση_2 As String,  _
                    ByVal Απάντηση_2 As String,  _
                    ByVal Ερώτηση_3 As String,  _
                    ByVal Απάντηση_3 As String,  _
                    ByVal Ερώτηση_4 As String,  _
                    ByVal Απάντηση_4 As String,  _
                    ByVal Ερώτηση_5 As String,  _
                    ByVal Απάντηση_5 As String,  _
                    ByVal Word1A As String,  _
                    ByVal Word1B As String,  _
                    ByVal Word1C As String,  _
                    ByVal Word1D As String,  _
                    ByVal Word1E As String,  _
                    ByVal Word2A As String,  _
                    ByVal Word2B As String,  _
                    ByVal Word2C As String,  _
                    ByVal Word2D As String,  _
                    ByVal Word2E As String,  _
                    ByVal Word3A As String,  _
                    ByVal Word3B As String,  _
                    ByVal Word3C As String,  _
                    ByVal Word3D As String,  _
                    ByVal Word3E As String,  _
                    ByVal Word4A As String,  _
                    ByVal Word4B As String,  _
                    ByVal Word4C As String,  _
                    ByVal Word4D As String,  _
                    ByVal Word4E As String,  _
                    ByVal Word5A As String,  _
                    ByVal Word5B As String,  _
                    ByVal Word5C As String,  _
                    ByVal Word5D As String,  _
                    ByVal Word5E As String) As Ασκήσεις_συμπλήρωσης_κενούRow
            Dim rowΑσκήσεις_συμπλήρωσης_κενούRow As Ασκήσεις_συμπλήρωσης_κενούRow = CType(Me.NewRow,Ασκήσεις_συμπλήρωσης_κενούRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ενότητα, Ομάδα, Ερώτηση_1, Απάντηση_1, Ερώτηση_2, Απάντηση_2, Ερώτηση_3, Απάντηση_3, Ερώτηση_4, Απάντηση_4, Ερώτηση_5, Απάντηση_5, Word1A, Word1B, Word1C, Word1D, Word1E, Word2A, Word2B, Word2C, Word2D, Word2E, Word3A, Word3B, Word3C, Word3D, Word3E, Word4A, Word4B, Word4C, Word4D, Word4E, Word5A, Word5B, Word5C, Word5D, Word5E}
            rowΑσκήσεις_συμπλήρωσης_κενούRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowΑσκήσεις_συμπλήρωσης_κενούRow)
            Return rowΑσκήσεις_συμπλήρωσης_κενούRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός_άσκησης(ByVal Κωδικός_άσκησης As Integer) As Ασκήσεις_συμπλήρωσης_κενούRow
            Return CType(Me.Rows.Find(New Object() {Κωδικός_άσκησης}),Ασκήσεις_συμπλήρωσης_κενούRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ασκήσεις_συμπλήρωσης_κενούDataTable = CType(MyBase.Clone,Ασκήσεις_συμπλήρωσης_κενούDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ασκήσεις_συμπλήρωσης_κενούDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnΚωδικός_άσκησης = MyBase.Columns("Κωδικός άσκησης")
            Me.columnΕνότητα = MyBase.Columns("Ενότητα")
            Me.columnΟμάδα = MyBase.Columns("Ομάδα")
            Me.columnΕρώτηση_1 = MyBase.Columns("Ερώτηση 1")
            Me.columnΑπάντηση_1 = MyBase.Columns("Απάντηση 1")
            Me.columnΕρώτηση_2 = MyBase.Columns("Ερώτηση 2")
            Me.columnΑπάντηση_2 = MyBase.Columns("Απάντηση 2")
            Me.columnΕρώτηση_3 = MyBase.Columns("Ερώτηση 3")
            Me.columnΑπάντηση_3 = MyBase.Columns("Απάντηση 3")
            Me.columnΕρώτηση_4 = MyBase.Columns("Ερώτηση 4")
            Me.columnΑπάντηση_4 = MyBase.Columns("Απάντηση 4")
            Me.columnΕρώτηση_5 = MyBase.Columns("Ερώτηση 5")
            Me.columnΑπάντηση_5 = MyBase.Columns("Απάντηση 5")
            Me.columnWord1A = MyBase.Columns("Word1A")
            Me.columnWord1B = MyBase.Columns("Word1B")
            Me.columnWord1C = MyBase.Columns("Word1C")
            Me.columnWord1D = MyBase.Columns("Word1D")
            Me.columnWord1E = MyBase.Columns("Word1E")
            Me.columnWord2A = MyBase.Columns("Word2A")
            Me.columnWord2B = MyBase.Columns("Word2B")
            Me.columnWord2C = MyBase.Columns("Word2C")
            Me.columnWord2D = MyBase.Columns("Word2D")
            Me.columnWord2E = MyBase.Columns("Word2E")
            Me.columnWord3A = MyBase.Columns("Word3A")
            Me.columnWord3B = MyBase.Columns("Word3B")
            Me.columnWord3C = MyBase.Columns("Word3C")
            Me.columnWord3D = MyBase.Columns("Word3D")
            Me.columnWord3E = MyBase.Columns("Word3E")
            Me.columnWord4A = MyBase.Columns("Word4A")
            Me.columnWord4B = MyBase.Columns("Word4B")
            Me.columnWord4C = MyBase.Columns("Word4C")
            Me.columnWord4D = MyBase.Columns("Word4D")
            Me.columnWord4E = MyBase.Columns("Word4E")
            Me.columnWord5A = MyBase.Columns("Word5A")
            Me.columnWord5B = MyBase.Columns("Word5B")
            Me.columnWord5C = MyBase.Columns("Word5C")
            Me.columnWord5D = MyBase.Columns("Word5D")
            Me.columnWord5E = MyBase.Columns("Word5E")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnΚωδικός_άσκησης = New Global.System.Data.DataColumn("Κωδικός άσκησης", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚωδικός_άσκησης)
            Me.columnΕνότητα = New Global.System.Data.DataColumn("Ενότητα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕνότητα)
            Me.columnΟμάδα = New Global.System.Data.DataColumn("Ομάδα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΟμάδα)
            Me.columnΕρώτηση_1 = New Global.System.Data.DataColumn("Ερώτηση 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_1)
            Me.columnΑπάντηση_1 = New Global.System.Data.DataColumn("Απάντηση 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_1)
            Me.columnΕρώτηση_2 = New Global.System.Data.DataColumn("Ερώτηση 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_2)
            Me.columnΑπάντηση_2 = New Global.System.Data.DataColumn("Απάντηση 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_2)
            Me.columnΕρώτηση_3 = New Global.System.Data.DataColumn("Ερώτηση 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_3)
            Me.columnΑπάντηση_3 = New Global.System.Data.DataColumn("Απάντηση 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_3)
            Me.columnΕρώτηση_4 = New Global.System.Data.DataColumn("Ερώτηση 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_4)
            Me.columnΑπάντηση_4 = New Global.System.Data.DataColumn("Απάντηση 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_4)
            Me.columnΕρώτηση_5 = New Global.System.Data.DataColumn("Ερώτηση 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_5)
            Me.columnΑπάντηση_5 = New Global.System.Data.DataColumn("Απάντηση 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_5)
            Me.columnWord1A = New Global.System.Data.DataColumn("Word1A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord1A)
            Me.columnWord1B = New Global.System.Data.DataColumn("Word1B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord1B)
            Me.columnWord1C = New Global.System.Data.DataColumn("Word1C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord1C)
            Me.columnWord1D = New Global.System.Data.DataColumn("Word1D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord1D)
            Me.columnWord1E = New Global.System.Data.DataColumn("Word1E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord1E)
            Me.columnWord2A = New Global.System.Data.DataColumn("Word2A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord2A)
            Me.columnWord2B = New Global.System.Data.DataColumn("Word2B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord2B)
            Me.columnWord2C = New Global.System.Data.DataColumn("Word2C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord2C)
            Me.columnWord2D = New Global.System.Data.DataColumn("Word2D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord2D)
            Me.columnWord2E = New Global.System.Data.DataColumn("Word2E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord2E)
            Me.columnWord3A = New Global.System.Data.DataColumn("Word3A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord3A)
            Me.columnWord3B = New Global.System.Data.DataColumn("Word3B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord3B)
            Me.columnWord3C = New Global.System.Data.DataColumn("Word3C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord3C)
            Me.columnWord3D = New Global.System.Data.DataColumn("Word3D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord3D)
            Me.columnWord3E = New Global.System.Data.DataColumn("Word3E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord3E)
            Me.columnWord4A = New Global.System.Data.DataColumn("Word4A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord4A)
            Me.columnWord4B = New Global.System.Data.DataColumn("Word4B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord4B)
            Me.columnWord4C = New Global.System.Data.DataColumn("Word4C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord4C)
            Me.columnWord4D = New Global.System.Data.DataColumn("Word4D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord4D)
            Me.columnWord4E = New Global.System.Data.DataColumn("Word4E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord4E)
            Me.columnWord5A = New Global.System.Data.DataColumn("Word5A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord5A)
            Me.columnWord5B = New Global.System.Data.DataColumn("Word5B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord5B)
            Me.columnWord5C = New Global.System.Data.DataColumn("Word5C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord5C)
            Me.columnWord5D = New Global.System.Data.DataColumn("Word5D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord5D)
            Me.columnWord5E = New Global.System.Data.DataColumn("Word5E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord5E)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnΚωδικός_άσκησης}, true))
            Me.columnΚωδικός_άσκησης.AutoIncrement = true
            Me.columnΚωδικός_άσκησης.AutoIncrementSeed = -1
            Me.columnΚωδικός_άσκησης.AutoIncrementStep = -1
            Me.columnΚωδικός_άσκησης.AllowDBNull = false
            Me.columnΚωδικός_άσκησης.ReadOnly = true
            Me.columnΚωδικός_άσκησης.Unique = true
            Me.columnΕνότητα.MaxLength = 100
            Me.columnΟμάδα.MaxLength = 100
            Me.columnΕρώτηση_1.MaxLength = 1000
            Me.columnΑπάντηση_1.MaxLength = 100
            Me.columnΕρώτηση_2.MaxLength = 1000
            Me.columnΑπάντηση_2.MaxLength = 100
            Me.columnΕρώτηση_3.MaxLength = 1000
            Me.columnΑπάντηση_3.MaxLength = 100
            Me.columnΕρώτηση_4.MaxLength = 1000
            Me.columnΑπάντηση_4.MaxLength = 100
            Me.columnΕρώτηση_5.MaxLength = 1000
            Me.columnΑπάντηση_5.MaxLength = 100
            Me.columnWord1A.MaxLength = 100
            Me.columnWord1B.MaxLength = 100
            Me.columnWord1C.MaxLength = 100
            Me.columnWord1D.MaxLength = 100
            Me.columnWord1E.MaxLength = 100
            Me.columnWord2A.MaxLength = 100
            Me.columnWord2B.MaxLength = 100
            Me.columnWord2C.MaxLength = 100
            Me.columnWord2D.MaxLength = 100
            Me.columnWord2E.MaxLength = 100
            Me.columnWord3A.MaxLength = 100
            Me.columnWord3B.MaxLength = 100
            Me.columnWord3C.MaxLength = 100
            Me.columnWord3D.MaxLength = 100
            Me.columnWord3E.MaxLength = 100
            Me.columnWord4A.MaxLength = 100
            Me.columnWord4B.MaxLength = 100
            Me.columnWord4C.MaxLength = 100
            Me.columnWord4D.MaxLength = 100
            Me.columnWord4E.MaxLength = 100
            Me.columnWord5A.MaxLength = 100
            Me.columnWord5B.MaxLength = 100
            Me.columnWord5C.MaxLength = 100
            Me.columnWord5D.MaxLength = 100
            Me.columnWord5E.MaxLength = 100
        End Sub
        
    End Class
    
End Class
