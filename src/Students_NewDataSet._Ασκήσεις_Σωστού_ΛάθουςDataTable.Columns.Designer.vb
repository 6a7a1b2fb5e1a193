Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_συμπλήρωσης_κενούDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_συμπλήρωσης_κενούRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewΑσκήσεις_συμπλήρωσης_κενούRow() As Ασκήσεις_συμπλήρωσης_κενούRow
            Return CType(Me.NewRow,Ασκήσεις_συμπλήρωσης_κενούRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ασκήσεις_συμπλήρωσης_κενούRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ασκήσεις_συμπλήρωσης_κενούRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ασκήσεις_συμπλήρωσης_κενούRowChanged(Me, New Ασκήσεις_συμπλήρωσης_κενούRowChangeEvent(CType(e.Row,Ασκήσεις_συμπλήρωσης_κενούRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ασκήσεις_συμπλήρωσης_κενούRowChanging(Me, New Ασκήσεις_συμπλήρωσης_κενούRowChangeEvent(CType(e.Row,Ασκήσεις_συμπλήρωσης_κενούRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ασκήσεις_συμπλήρωσης_κενούRowDeleted(Me, New Ασκήσεις_συμπλήρωσης_κενούRowChangeEvent(CType(e.Row,Ασκήσεις_συμπλήρωσης_κενούRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ασκήσεις_συμπλήρωσης_κενούRowDeleting(Me, New Ασκήσεις_συμπλήρωσης_κενούRowChangeEvent(CType(e.Row,Ασκήσεις_συμπλήρωσης_κενούRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveΑσκήσεις_συμπλήρωσης_κενούRow(ByVal row As Ασκήσεις_συμπλήρωσης_κενούRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Students_NewDataSet = New Students_NewDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Ασκήσεις_συμπλήρωσης_κενούDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Ασκήσεις_Σωστού_ΛάθουςDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Ασκήσεις_Σωστού_ΛάθουςRow)
        
        Private columnΚωδικός_άσκησης As Global.System.Data.DataColumn
        
        Private columnΕνότητα As Global.System.Data.DataColumn
        
        Private columnΟμάδα As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_1 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_1 As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_2 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_2 As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_3 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_3 As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_4 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_4 As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_5 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ασκήσεις Σωστού-Λάθους"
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
        Public ReadOnly Property Κωδικός_άσκησηςColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚωδικός_άσκησης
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Ασκήσεις_Σωστού_ΛάθουςRow
            Get
                Return CType(Me.Rows(index),_Ασκήσεις_Σωστού_ΛάθουςRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _Ασκήσεις_Σωστού_ΛάθουςRowChanging As _Ασκήσεις_Σωστού_ΛάθουςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _Ασκήσεις_Σωστού_ΛάθουςRowChanged As _Ασκήσεις_Σωστού_ΛάθουςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _Ασκήσεις_Σωστού_ΛάθουςRowDeleting As _Ασκήσεις_Σωστού_ΛάθουςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _Ασκήσεις_Σωστού_ΛάθουςRowDeleted As _Ασκήσεις_Σωστού_ΛάθουςRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add_Ασκήσεις_Σωστού_ΛάθουςRow(ByVal row As _Ασκήσεις_Σωστού_ΛάθουςRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add_Ασκήσεις_Σωστού_ΛάθουςRow(ByVal Ενότητα As String, ByVal Ομάδα As String, ByVal Ερώτηση_1 As String, ByVal Απάντηση_1 As Boolean, ByVal Ερώτηση_2 As String, ByVal Απάντηση_2 As Boolean, ByVal Ερώτηση_3 As String, ByVal Απάντηση_3 As Boolean, ByVal Ερώτηση_4 As String, ByVal Απάντηση_4 As Boolean, ByVal Ερώτηση_5 As String, ByVal Απάντηση_5 As Boolean) As _Ασκήσεις_Σωστού_ΛάθουςRow
            Dim row_Ασκήσεις_Σωστού_Λάθους As _Ασκήσεις_Σωστού_ΛάθουςRow = CType(Me.NewRow,_Ασκήσεις_Σωστού_ΛάθουςRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ενότητα, Ομάδα, Ερώτηση_1, Απάντηση_1, Ερώτηση_2, Απάντηση_2, Ερώτηση_3, Απάντηση_3, Ερώτηση_4, Απάντηση_4, Ερώτηση_5, Απάντηση_5}
            row_Ασκήσεις_Σωστού_Λάθους.ItemArray = columnValuesArray
            Me.Rows.Add(row_Ασκήσεις_Σωστού_Λάθους)
            Return row_Ασκήσεις_Σωστού_Λάθους
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός_άσκησης(ByVal Κωδικός_άσκησης As Integer) As _Ασκήσεις_Σωστού_ΛάθουςRow
            Return CType(Me.Rows.Find(New Object() {Κωδικός_άσκησης}),_Ασκήσεις_Σωστού_ΛάθουςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Ασκήσεις_Σωστού_ΛάθουςDataTable = CType(MyBase.Clone,_Ασκήσεις_Σωστού_ΛάθουςDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _Ασκήσεις_Σωστού_ΛάθουςDataTable()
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
        End Sub
        
    End Class
    
End Class
