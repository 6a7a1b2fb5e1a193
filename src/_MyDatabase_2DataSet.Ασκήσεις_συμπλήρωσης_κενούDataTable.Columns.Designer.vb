Partial Public Class _MyDatabase_2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Εισαγωγή_ΜαθητώνDataTable
        Inherits Global.System.Data.TypedTableBase(Of Εισαγωγή_ΜαθητώνRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _MyDatabase_2DataSet = New _MyDatabase_2DataSet()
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
            attribute2.FixedValue = "Εισαγωγή_ΜαθητώνDataTable"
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
        
        Private Sub Εισαγωγή_ΜαθητώνDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.Κωδικός_μαθητήColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Ασκήσεις_συμπλήρωσης_κενούDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_συμπλήρωσης_κενούRow)
        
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
        
        Private columnWord1A As Global.System.Data.DataColumn
        
        Private columnWord1B As Global.System.Data.DataColumn
        
        Private columnWord1C As Global.System.Data.DataColumn
        
        Private columnWord1D As Global.System.Data.DataColumn
        
        Private columnWord1E As Global.System.Data.DataColumn
        
        Private columnWord2A As Global.System.Data.DataColumn
        
        Private columnWord2B As Global.System.Data.DataColumn
        
        Private columnWord2C As Global.System.Data.DataColumn
        
        Private columnWord2D As Global.System.Data.DataColumn
        
        Private columnWord2E As Global.System.Data.DataColumn
        
        Private columnWord3A As Global.System.Data.DataColumn
        
        Private columnWord3B As Global.System.Data.DataColumn
        
        Private columnWord3C As Global.System.Data.DataColumn
        
        Private columnWord3D As Global.System.Data.DataColumn
        
        Private columnWord3E As Global.System.Data.DataColumn
        
        Private columnWord4A As Global.System.Data.DataColumn
        
        Private columnWord4B As Global.System.Data.DataColumn
        
        Private columnWord4C As Global.System.Data.DataColumn
        
        Private columnWord4D As Global.System.Data.DataColumn
        
        Private columnWord4E As Global.System.Data.DataColumn
        
        Private columnWord5A As Global.System.Data.DataColumn
        
        Private columnWord5B As Global.System.Data.DataColumn
        
        Private columnWord5C As Global.System.Data.DataColumn
        
        Private columnWord5D As Global.System.Data.DataColumn
        
        Private columnWord5E As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ασκήσεις συμπλήρωσης κενού"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowChanging As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowChanged As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowDeleting As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowDeleted As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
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
            Dim rowΑσκήσεις_συμπλήρωσης_κενού As Ασκήσεις_συμπλήρωσης_κενούRow = CType(Me.NewRow,Ασκήσεις_συμπλήρωσης_κενούRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ενότητα, Ομάδα, Ερώτηση_1, Απάντηση_1, Ερώτηση_2, Απάντηση_2, Ερώτηση_3, Απάντηση_3, Ερώτηση_4, Απάντηση_4, Ερώτηση_5, Απάντηση_5, Word1A, Word1B, Word1C, Word1D, Word1E, Word2A, Word2B, Word2C, Word2D, Word2E, Word3A, Word3B, Word3C, Word3D, Word3E, Word4A, Word4B, Word4C, Word4D, Word4E, Word5A, Word5B, Word5C, Word5D, Word5E}
            rowΑσκήσεις_συμπλήρωσης_κενού.ItemArray = columnValuesArray
            Me.Rows.Add(rowΑσκήσεις_συμπλήρωσης_κενού)
            Return rowΑσκήσεις_συμπλήρωσης_κενού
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
        
    End Class
    
End Class
