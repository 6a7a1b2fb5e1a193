Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_συμπλήρωσης_κενούDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_συμπλήρωσης_κενούRow)
        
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
    Partial Public Class Ασκήσεις_Φωτοκουίζ_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_Φωτοκουίζ_1Row)
        
        Private columnΚωδικός As Global.System.Data.DataColumn
        
        Private columnΕνότητα As Global.System.Data.DataColumn
        
        Private columnΟμάδα As Global.System.Data.DataColumn
        
        Private columnΦωτο1 As Global.System.Data.DataColumn
        
        Private columnΦωτο2 As Global.System.Data.DataColumn
        
        Private columnΦωτο3 As Global.System.Data.DataColumn
        
        Private columnΦωτο4 As Global.System.Data.DataColumn
        
        Private columnΌνομα1 As Global.System.Data.DataColumn
        
        Private columnΌνομα2 As Global.System.Data.DataColumn
        
        Private columnΌνομα3 As Global.System.Data.DataColumn
        
        Private columnΌνομα4 As Global.System.Data.DataColumn
        
        Private columnΚενό1 As Global.System.Data.DataColumn
        
        Private columnΚενό2 As Global.System.Data.DataColumn
        
        Private columnΚενό3 As Global.System.Data.DataColumn
        
        Private columnΚενό4 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση1 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση2 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση3 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση4 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση5 As Global.System.Data.DataColumn
        
        Private columnΦωτο5 As Global.System.Data.DataColumn
        
        Private columnΌνομα5 As Global.System.Data.DataColumn
        
        Private columnΚενό5 As Global.System.Data.DataColumn
        
        Private columnImloc1 As Global.System.Data.DataColumn
        
        Private columnImloc2 As Global.System.Data.DataColumn
        
        Private columnImloc3 As Global.System.Data.DataColumn
        
        Private columnImloc4 As Global.System.Data.DataColumn
        
        Private columnImloc5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ασκήσεις Φωτοκουίζ 1"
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
        Public ReadOnly Property Φωτο1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτο1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Φωτο2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτο2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Φωτο3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτο3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Φωτο4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτο4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Όνομα1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΌνομα1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Όνομα2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΌνομα2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Όνομα3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΌνομα3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Όνομα4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΌνομα4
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowChanging As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowChanged As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowDeleting As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowDeleted As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
    End Class
    
End Class
