Option Strict Off
Option Explicit On

Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Φωτοκουίζ_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Φωτοκουίζ_2Row)
        
        Private columnΚωδικός As Global.System.Data.DataColumn
        
        Private columnΕνότητα As Global.System.Data.DataColumn
        
        Private columnΟμάδα As Global.System.Data.DataColumn
        
        Private columnΕικόνα As Global.System.Data.DataColumn
        
        Private columnΌνομα_εικόνας As Global.System.Data.DataColumn
        
        Private columnΑπάντηση1 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση2 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση3 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση4 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση5 As Global.System.Data.DataColumn
        
        Private columnPosX1 As Global.System.Data.DataColumn
        
        Private columnPosY1 As Global.System.Data.DataColumn
        
        Private columnPosX2 As Global.System.Data.DataColumn
        
        Private columnPosY2 As Global.System.Data.DataColumn
        
        Private columnPosX3 As Global.System.Data.DataColumn
        
        Private columnPosY3 As Global.System.Data.DataColumn
        
        Private columnPosX4 As Global.System.Data.DataColumn
        
        Private columnPosY4 As Global.System.Data.DataColumn
        
        Private columnPosX5 As Global.System.Data.DataColumn
        
        Private columnPosY5 As Global.System.Data.DataColumn
        
        Private columnΚενό1 As Global.System.Data.DataColumn
        
        Private columnΚενό2 As Global.System.Data.DataColumn
        
        Private columnΚενό3 As Global.System.Data.DataColumn
        
        Private columnΚενό4 As Global.System.Data.DataColumn
        
        Private columnΚενό5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Φωτοκουίζ 2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property ΚωδικόςColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚωδικός
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΕνότηταColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕνότητα
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΟμάδαColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΟμάδα
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΕικόναColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕικόνα
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Όνομα_εικόναςColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΌνομα_εικόνας
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosX1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosY1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosX2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosX2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosY2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosX3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosX3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosY3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosY3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosX4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosX4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosY4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosY4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosX5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosX5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PosY5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosY5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Κενό1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚενό1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Κενό2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚενό2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Κενό3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚενό3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Κενό4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚενό4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Κενό5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚενό5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Φωτοκουίζ_2Row
            Get
                Return CType(Me.Rows(index),Φωτοκουίζ_2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Φωτοκουίζ_2RowChanging As Φωτοκουίζ_2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Φωτοκουίζ_2RowChanged As Φωτοκουίζ_2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Φωτοκουίζ_2RowDeleting As Φωτοκουίζ_2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Φωτοκουίζ_2RowDeleted As Φωτοκουίζ_2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddΦωτοκουίζ_2Row(ByVal row As Φωτοκουίζ_2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddΦωτοκουίζ_2Row( _
                    ByVal Ενότητα As String,  _
                    ByVal Ομάδα As String,  _
                    ByVal Εικόνα() As Byte,  _
                    ByVal Όνομα_εικόνας As String,  _
                    ByVal Απάντηση1 As String,  _
                    ByVal Απάντηση2 As String,  _
                    ByVal Απάντηση3 As String,  _
                    ByVal Απάντηση4 As String,  _
                    ByVal Απάντηση5 As String,  _
                    ByVal PosX1 As Integer,  _
                    ByVal PosY1 As Integer,  _
                    ByVal PosX2 As Integer,  _
                    ByVal PosY2 As Integer,  _
                    ByVal PosX3 As Integer,  _
                    ByVal PosY3 As Integer,  _
                    ByVal PosX4 As Integer,  _
                    ByVal PosY4 As Integer,  _
                    ByVal PosX5 As Integer,  _
                    ByVal PosY5 As Integer,  _
                    ByVal Κενό1 As String,  _
                    ByVal Κενό2 As String,  _
                    ByVal Κενό3 As String,  _
                    ByVal Κενό4 As String,  _
                    ByVal Κενό5 As String) As Φωτοκουίζ_2Row
            Dim rowΦωτοκουίζ_2Row As Φωτοκουίζ_2Row = CType(Me.NewRow,Φωτοκουίζ_2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ενότητα, Ομάδα, Εικόνα, Όνομα_εικόνας, Απάντηση1, Απάντηση2, Απάντηση3, Απάντηση4, Απάντηση5, PosX1, PosY1, PosX2, PosY2, PosX3, PosY3, PosX4, PosY4, PosX5, PosY5, Κενό1, Κενό2, Κενό3, Κενό4, Κενό5}
            rowΦωτοκουίζ_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowΦωτοκουίζ_2Row)
            Return rowΦωτοκουίζ_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός(ByVal Κωδικός As Integer) As Φωτοκουίζ_2Row
            Return CType(Me.Rows.Find(New Object() {Κωδικός}),Φωτοκουίζ_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Φωτοκουίζ_2DataTable = CType(MyBase.Clone,Φωτοκουίζ_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Φωτοκουίζ_2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnΚωδικός = MyBase.Columns("Κωδικός")
            Me.columnΕνότητα = MyBase.Columns("Ενότητα")
            Me.columnΟμάδα = MyBase.Columns("Ομάδα")
            Me.columnΕικόνα = MyBase.Columns("Εικόνα")
            Me.columnΌνομα_εικόνας = MyBase.Columns("Όνομα εικόνας")
            Me.columnΑπάντηση1 = MyBase.Columns("Απάντηση1")
            Me.columnΑπάντηση2 = MyBase.Columns("Απάντηση2")
            Me.columnΑπάντηση3 = MyBase.Columns("Απάντηση3")
            Me.columnΑπάντηση4 = MyBase.Columns("Απάντηση4")
            Me.columnΑπάντηση5 = MyBase.Columns("Απάντηση5")
            Me.columnPosX1 = MyBase.Columns("PosX1")
            Me.columnPosY1 = MyBase.Columns("PosY1")
            Me.columnPosX2 = MyBase.Columns("PosX2")
            Me.columnPosY2 = MyBase.Columns("PosY2")
            Me.columnPosX3 = MyBase.Columns("PosX3")
            Me.columnPosY3 = MyBase.Columns("PosY3")
            Me.columnPosX4 = MyBase.Columns("PosX4")
            Me.columnPosY4 = MyBase.Columns("PosY4")
            Me.columnPosX5 = MyBase.Columns("PosX5")
            Me.columnPosY5 = MyBase.Columns("PosY5")
            Me.columnΚενό1 = MyBase.Columns("Κενό1")
            Me.columnΚενό2 = MyBase.Columns("Κενό2")
            Me.columnΚενό3 = MyBase.Columns("Κενό3")
            Me.columnΚενό4 = MyBase.Columns("Κενό4")
            Me.columnΚενό5 = MyBase.Columns("Κενό5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnΚωδικός = New Global.System.Data.DataColumn("Κωδικός", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚωδικός)
            Me.columnΕνότητα = New Global.System.Data.DataColumn("Ενότητα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕνότητα)
            Me.columnΟμάδα = New Global.System.Data.DataColumn("Ομάδα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΟμάδα)
            Me.columnΕικόνα = New Global.System.Data.DataColumn("Εικόνα", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕικόνα)
            Me.columnΌνομα_εικόνας = New Global.System.Data.DataColumn("Όνομα εικόνας", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα_εικόνας)
            Me.columnΑπάντηση1 = New Global.System.Data.DataColumn("Απάντηση1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση1)
            Me.columnΑπάντηση2 = New Global.System.Data.DataColumn("Απάντηση2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση2)
            Me.columnΑπάντηση3 = New Global.System.Data.DataColumn("Απάντηση3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση3)
            Me.columnΑπάντηση4 = New Global.System.Data.DataColumn("Απάντηση4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση4)
            Me.columnΑπάντηση5 = New Global.System.Data.DataColumn("Απάντηση5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση5)
            Me.columnPosX1 = New Global.System.Data.DataColumn("PosX1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosX1)
            Me.columnPosY1 = New Global.System.Data.DataColumn("PosY1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosY1)
            Me.columnPosX2 = New Global.System.Data.DataColumn("PosX2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosX2)
            Me.columnPosY2 = New Global.System.Data.DataColumn("PosY2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosY2)
            Me.columnPosX3 = New Global.System.Data.DataColumn("PosX3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosX3)
            Me.columnPosY3 = New Global.System.Data.DataColumn("PosY3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosY3)
            Me.columnPosX4 = New Global.System.Data.DataColumn("PosX4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosX4)
            Me.columnPosY4 = New Global.System.Data.DataColumn("PosY4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosY4)
            Me.columnPosX5 = New Global.System.Data.DataColumn("PosX5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosX5)
            Me.columnPosY5 = New Global.System.Data.DataColumn("PosY5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosY5)
            Me.columnΚενό1 = New Global.System.Data.DataColumn("Κενό1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό1)
            Me.columnΚενό2 = New Global.System.Data.DataColumn("Κενό2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό2)
            Me.columnΚενό3 = New Global.System.Data.DataColumn("Κενό3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό3)
            Me.columnΚενό4 = New Global.System.Data.DataColumn("Κενό4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό4)
            Me.columnΚενό5 = New Global.System.Data.DataColumn("Κενό5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnΚωδικός}, true))
            Me.columnΚωδικός.AutoIncrement = true
            Me.columnΚωδικός.AutoIncrementSeed = -1
            Me.columnΚωδικός.AutoIncrementStep = -1
            Me.columnΚωδικός.AllowDBNull = false
            Me.columnΚωδικός.ReadOnly = true
            Me.columnΚωδικός.Unique = true
            Me.columnΕνότητα.MaxLength = 100
            Me.columnΟμάδα.MaxLength = 100
            Me.columnΌνομα_εικόνας.MaxLength = 100
            Me.columnΑπάντηση1.MaxLength = 200
            Me.columnΑπάντηση2.MaxLength = 200
            Me.columnΑπάντηση3.MaxLength = 200
            Me.columnΑπάντηση4.MaxLength = 200
            Me.columnΑπάντηση5.MaxLength = 200
            Me.columnΚενό1.MaxLength = 200
            Me.columnΚενό2.MaxLength = 200
            Me.columnΚενό3.MaxLength = 200
            Me.columnΚενό4.MaxLength = 200
            Me.columnΚενό5.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewΦωτοκουίζ_2Row() As Φωτοκουίζ_2Row
            Return CType(Me.NewRow,Φωτοκουίζ_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Φωτοκουίζ_2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Φωτοκουίζ_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Φωτοκουίζ_2RowChangedEvent) Is Nothing) Then
                RaiseEvent Φωτοκουίζ_2RowChanged(Me, New Φωτοκουίζ_2RowChangeEvent(CType(e.Row,Φωτοκουίζ_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Φωτοκουίζ_2RowChangingEvent) Is Nothing) Then
                RaiseEvent Φωτοκουίζ_2RowChanging(Me, New Φωτοκουίζ_2RowChangeEvent(CType(e.Row,Φωτοκουίζ_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Φωτοκουίζ_2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Φωτοκουίζ_2RowDeleted(Me, New Φωτοκουίζ_2RowChangeEvent(CType(e.Row,Φωτοκουίζ_2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
