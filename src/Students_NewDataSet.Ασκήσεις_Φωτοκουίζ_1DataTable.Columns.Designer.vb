Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Ασκήσεις_Σωστού_ΛάθουςDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Ασκήσεις_Σωστού_ΛάθουςRow)
        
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
            Me.columnΑπάντηση_1 = New Global.System.Data.DataColumn("Απάντηση 1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_1)
            Me.columnΕρώτηση_2 = New Global.System.Data.DataColumn("Ερώτηση 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_2)
            Me.columnΑπάντηση_2 = New Global.System.Data.DataColumn("Απάντηση 2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_2)
            Me.columnΕρώτηση_3 = New Global.System.Data.DataColumn("Ερώτηση 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_3)
            Me.columnΑπάντηση_3 = New Global.System.Data.DataColumn("Απάντηση 3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_3)
            Me.columnΕρώτηση_4 = New Global.System.Data.DataColumn("Ερώτηση 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_4)
            Me.columnΑπάντηση_4 = New Global.System.Data.DataColumn("Απάντηση 4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_4)
            Me.columnΕρώτηση_5 = New Global.System.Data.DataColumn("Ερώτηση 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_5)
            Me.columnΑπάντηση_5 = New Global.System.Data.DataColumn("Απάντηση 5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_5)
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
            Me.columnΕρώτηση_2.MaxLength = 1000
            Me.columnΕρώτηση_3.MaxLength = 1000
            Me.columnΕρώτηση_4.MaxLength = 1000
            Me.columnΕρώτηση_5.MaxLength = 1000
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableΑσκήσεις_Σωστού_Λάθους")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Ασκήσεις Σωστού-Λάθους")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New_Ασκήσεις_Σωστού_ΛάθουςRow() As _Ασκήσεις_Σωστού_ΛάθουςRow
            Return CType(Me.NewRow,_Ασκήσεις_Σωστού_ΛάθουςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Ασκήσεις_Σωστού_ΛάθουςRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Ασκήσεις_Σωστού_ΛάθουςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _Ασκήσεις_Σωστού_ΛάθουςRowChanged(Me, New _Ασκήσεις_Σωστού_ΛάθουςRowChangeEvent(CType(e.Row,_Ασκήσεις_Σωστού_ΛάθουςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _Ασκήσεις_Σωστού_ΛάθουςRowChanging(Me, New _Ασκήσεις_Σωστού_ΛάθουςRowChangeEvent(CType(e.Row,_Ασκήσεις_Σωστού_ΛάθουςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _Ασκήσεις_Σωστού_ΛάθουςRowDeleted(Me, New _Ασκήσεις_Σωστού_ΛάθουςRowChangeEvent(CType(e.Row,_Ασκήσεις_Σωστού_ΛάθουςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _Ασκήσεις_Σωστού_ΛάθουςRowDeleting(Me, New _Ασκήσεις_Σωστού_ΛάθουςRowChangeEvent(CType(e.Row,_Ασκήσεις_Σωστού_ΛάθουςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove_Ασκήσεις_Σωστού_ΛάθουςRow(ByVal row As _Ασκήσεις_Σωστού_ΛάθουςRow)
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
            attribute2.FixedValue = "_Ασκήσεις_Σωστού_ΛάθουςDataTable"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Κενό4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚενό4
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
        Public ReadOnly Property Φωτο5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτο5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Όνομα5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΌνομα5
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Imloc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImloc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Imloc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImloc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Imloc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImloc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Imloc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImloc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Imloc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImloc5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ασκήσεις_Φωτοκουίζ_1Row
            Get
                Return CType(Me.Rows(index),Ασκήσεις_Φωτοκουίζ_1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowChanging As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowChanged As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowDeleting As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
    End Class
    
End Class
