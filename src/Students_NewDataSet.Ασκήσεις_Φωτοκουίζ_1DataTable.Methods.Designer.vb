Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_Φωτοκουίζ_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_Φωτοκουίζ_1Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_Φωτοκουίζ_1RowDeleted As Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddΑσκήσεις_Φωτοκουίζ_1Row(ByVal row As Ασκήσεις_Φωτοκουίζ_1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddΑσκήσεις_Φωτοκουίζ_1Row( _
                    ByVal Ενότητα As String,  _
                    ByVal Ομάδα As String,  _
                    ByVal Φωτο1() As Byte,  _
                    ByVal Φωτο2() As Byte,  _
                    ByVal Φωτο3() As Byte,  _
                    ByVal Φωτο4() As Byte,  _
                    ByVal Όνομα1 As String,  _
                    ByVal Όνομα2 As String,  _
                    ByVal Όνομα3 As String,  _
                    ByVal Όνομα4 As String,  _
                    ByVal Κενό1 As String,  _
                    ByVal Κενό2 As String,  _
                    ByVal Κενό3 As String,  _
                    ByVal Κενό4 As String,  _
                    ByVal Απάντηση1 As String,  _
                    ByVal Απάντηση2 As String,  _
                    ByVal Απάντηση3 As String,  _
                    ByVal Απάντηση4 As String,  _
                    ByVal Απάντηση5 As String,  _
                    ByVal Φωτο5() As Byte,  _
                    ByVal Όνομα5 As String,  _
                    ByVal Κενό5 As String,  _
                    ByVal Imloc1 As String,  _
                    ByVal Imloc2 As String,  _
                    ByVal Imloc3 As String,  _
                    ByVal Imloc4 As String,  _
                    ByVal Imloc5 As String) As Ασκήσεις_Φωτοκουίζ_1Row
            Dim rowΑσκήσεις_Φωτοκουίζ_1Row As Ασκήσεις_Φωτοκουίζ_1Row = CType(Me.NewRow,Ασκήσεις_Φωτοκουίζ_1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ενότητα, Ομάδα, Φωτο1, Φωτο2, Φωτο3, Φωτο4, Όνομα1, Όνομα2, Όνομα3, Όνομα4, Κενό1, Κενό2, Κενό3, Κενό4, Απάντηση1, Απάντηση2, Απάντηση3, Απάντηση4, Απάντηση5, Φωτο5, Όνομα5, Κενό5, Imloc1, Imloc2, Imloc3, Imloc4, Imloc5}
            rowΑσκήσεις_Φωτοκουίζ_1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowΑσκήσεις_Φωτοκουίζ_1Row)
            Return rowΑσκήσεις_Φωτοκουίζ_1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός(ByVal Κωδικός As Integer) As Ασκήσεις_Φωτοκουίζ_1Row
            Return CType(Me.Rows.Find(New Object() {Κωδικός}),Ασκήσεις_Φωτοκουίζ_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ασκήσεις_Φωτοκουίζ_1DataTable = CType(MyBase.Clone,Ασκήσεις_Φωτοκουίζ_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ασκήσεις_Φωτοκουίζ_1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnΚωδικός = MyBase.Columns("Κωδικός")
            Me.columnΕνότητα = MyBase.Columns("Ενότητα")
            Me.columnΟμάδα = MyBase.Columns("Ομάδα")
            Me.columnΦωτο1 = MyBase.Columns("Φωτο1")
            Me.columnΦωτο2 = MyBase.Columns("Φωτο2")
            Me.columnΦωτο3 = MyBase.Columns("Φωτο3")
            Me.columnΦωτο4 = MyBase.Columns("Φωτο4")
            Me.columnΌνομα1 = MyBase.Columns("Όνομα1")
            Me.columnΌνομα2 = MyBase.Columns("Όνομα2")
            Me.columnΌνομα3 = MyBase.Columns("Όνομα3")
            Me.columnΌνομα4 = MyBase.Columns("Όνομα4")
            Me.columnΚενό1 = MyBase.Columns("Κενό1")
            Me.columnΚενό2 = MyBase.Columns("Κενό2")
            Me.columnΚενό3 = MyBase.Columns("Κενό3")
            Me.columnΚενό4 = MyBase.Columns("Κενό4")
            Me.columnΑπάντηση1 = MyBase.Columns("Απάντηση1")
            Me.columnΑπάντηση2 = MyBase.Columns("Απάντηση2")
            Me.columnΑπάντηση3 = MyBase.Columns("Απάντηση3")
            Me.columnΑπάντηση4 = MyBase.Columns("Απάντηση4")
            Me.columnΑπάντηση5 = MyBase.Columns("Απάντηση5")
            Me.columnΦωτο5 = MyBase.Columns("Φωτο5")
            Me.columnΌνομα5 = MyBase.Columns("Όνομα5")
            Me.columnΚενό5 = MyBase.Columns("Κενό5")
            Me.columnImloc1 = MyBase.Columns("Imloc1")
            Me.columnImloc2 = MyBase.Columns("Imloc2")
            Me.columnImloc3 = MyBase.Columns("Imloc3")
            Me.columnImloc4 = MyBase.Columns("Imloc4")
            Me.columnImloc5 = MyBase.Columns("Imloc5")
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
            Me.columnΦωτο1 = New Global.System.Data.DataColumn("Φωτο1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτο1)
            Me.columnΦωτο2 = New Global.System.Data.DataColumn("Φωτο2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτο2)
            Me.columnΦωτο3 = New Global.System.Data.DataColumn("Φωτο3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτο3)
            Me.columnΦωτο4 = New Global.System.Data.DataColumn("Φωτο4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτο4)
            Me.columnΌνομα1 = New Global.System.Data.DataColumn("Όνομα1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα1)
            Me.columnΌνομα2 = New Global.System.Data.DataColumn("Όνομα2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα2)
            Me.columnΌνομα3 = New Global.System.Data.DataColumn("Όνομα3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα3)
            Me.columnΌνομα4 = New Global.System.Data.DataColumn("Όνομα4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα4)
            Me.columnΚενό1 = New Global.System.Data.DataColumn("Κενό1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό1)
            Me.columnΚενό2 = New Global.System.Data.DataColumn("Κενό2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό2)
            Me.columnΚενό3 = New Global.System.Data.DataColumn("Κενό3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό3)
            Me.columnΚενό4 = New Global.System.Data.DataColumn("Κενό4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό4)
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
            Me.columnΦωτο5 = New Global.System.Data.DataColumn("Φωτο5", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτο5)
            Me.columnΌνομα5 = New Global.System.Data.DataColumn("Όνομα5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα5)
            Me.columnΚενό5 = New Global.System.Data.DataColumn("Κενό5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚενό5)
            Me.columnImloc1 = New Global.System.Data.DataColumn("Imloc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImloc1)
            Me.columnImloc2 = New Global.System.Data.DataColumn("Imloc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImloc2)
            Me.columnImloc3 = New Global.System.Data.DataColumn("Imloc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImloc3)
            Me.columnImloc4 = New Global.System.Data.DataColumn("Imloc4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImloc4)
            Me.columnImloc5 = New Global.System.Data.DataColumn("Imloc5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImloc5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnΚωδικός}, true))
            Me.columnΚωδικός.AutoIncrement = true
            Me.columnΚωδικός.AutoIncrementSeed = -1
            Me.columnΚωδικός.AutoIncrementStep = -1
            Me.columnΚωδικός.AllowDBNull = false
            Me.columnΚωδικός.ReadOnly = true
            Me.columnΚωδικός.Unique = true
            Me.columnΕνότητα.MaxLength = 100
            Me.columnΟμάδα.MaxLength = 100
            Me.columnΌνομα1.MaxLength = 100
            Me.columnΌνομα2.MaxLength = 100
            Me.columnΌνομα3.MaxLength = 100
            Me.columnΌνομα4.MaxLength = 100
            Me.columnΚενό1.MaxLength = 200
            Me.columnΚενό2.MaxLength = 200
            Me.columnΚενό3.MaxLength = 200
            Me.columnΚενό4.MaxLength = 200
            Me.columnΑπάντηση1.MaxLength = 200
            Me.columnΑπάντηση2.MaxLength = 200
            Me.columnΑπάντηση3.MaxLength = 200
            Me.columnΑπάντηση4.MaxLength = 200
            Me.columnΑπάντηση5.MaxLength = 200
            Me.columnΌνομα5.MaxLength = 100
            Me.columnΚενό5.MaxLength = 200
            Me.columnImloc1.MaxLength = 200
            Me.columnImloc2.MaxLength = 200
            Me.columnImloc3.MaxLength = 200
            Me.columnImloc4.MaxLength = 200
            Me.columnImloc5.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewΑσκήσεις_Φωτοκουίζ_1Row() As Ασκήσεις_Φωτοκουίζ_1Row
            Return CType(Me.NewRow,Ασκήσεις_Φωτοκουίζ_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ασκήσεις_Φωτοκουίζ_1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ασκήσεις_Φωτοκουίζ_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ασκήσεις_Φωτοκουίζ_1RowChanged(Me, New Ασκήσεις_Φωτοκουίζ_1RowChangeEvent((CType(e.Row,Ασκήσεις_Φωτοκουίζ_1Row)), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ασκήσεις_Φωτοκουίζ_1RowChanging(Me, New Ασκήσεις_Φωτοκουίζ_1RowChangeEvent((CType(e.Row,Ασκήσεις_Φωτοκουίζ_1Row)), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ασκήσεις_Φωτοκουίζ_1RowDeleted(Me, New Ασκήσεις_Φωτοκουίζ_1RowChangeEvent((CType(e.Row,Ασκήσεις_Φωτοκουίζ_1Row)), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ασκήσεις_Φωτοκουίζ_1RowDeleting(Me, New Ασκήσεις_Φωτοκουίζ_1RowChangeEvent((CType(e.Row,Ασκήσεις_Φωτοκουίζ_1Row)), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveΑσκήσεις_Φωτοκουίζ_1Row(ByVal row As Ασκήσεις_Φωτοκουίζ_1Row)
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
            attribute2.FixedValue = "Ασκήσεις_Φωτοκουίζ_1DataTable"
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
    Partial Public Class Εισαγωγή_εξέτασηςDataTable
        Inherits Global.System.Data.TypedTableBase(Of Εισαγωγή_εξέτασηςRow)
        
        Private columnΚωδικός_εξέτασης As Global.System.Data.DataColumn
        
        Private columnΚωδικός_μαθητή As Global.System.Data.DataColumn
        
        Private columnΕπώνυμο As Global.System.Data.DataColumn
        
        Private columnΌνομα As Global.System.Data.DataColumn
        
        Private columnΗμερομηνία As Global.System.Data.DataColumn
        
        Private _columnΣωστό_Λάθος As Global.System.Data.DataColumn
        
        Private columnΑντιστοίχηση As Global.System.Data.DataColumn
        
        Private columnΕπιλογή_σωστού As Global.System.Data.DataColumn
        
        Private columnΣυμπλήρωση_κενού As Global.System.Data.DataColumn
        
        Private columnΠροφορική_εξέταση As Global.System.Data.DataColumn
        
        Private columnΓραπτό_διαγώνισμα As Global.System.Data.DataColumn
        
        Private columnΓραπτό_τέστ As Global.System.Data.DataColumn
        
        Private columnΦωτοκουίζ_1 As Global.System.Data.DataColumn
        
        Private columnΦωτοκουίζ_2 As Global.System.Data.DataColumn
        
        Private columnΕνότητα As Global.System.Data.DataColumn
        
        Private columnΟμάδα As Global.System.Data.DataColumn
        
        Private _columnTotal_Score__ As Global.System.Data.DataColumn
        
        Private columnTotal_Score_20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Εισαγωγή εξέτασης"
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
        Public ReadOnly Property Κωδικός_εξέτασηςColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚωδικός_εξέτασης
            End Get
        End Property
        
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
        Public ReadOnly Property ΗμερομηνίαColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΗμερομηνία
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Σωστό_ΛάθοςColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnΣωστό_Λάθος
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ΑντιστοίχησηColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑντιστοίχηση
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Επιλογή_σωστούColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΕπιλογή_σωστού
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Συμπλήρωση_κενούColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΣυμπλήρωση_κενού
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Προφορική_εξέτασηColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠροφορική_εξέταση
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_εξέτασηςRowChanging As Εισαγωγή_εξέτασηςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_εξέτασηςRowChanged As Εισαγωγή_εξέτασηςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_εξέτασηςRowDeleting As Εισαγωγή_εξέτασηςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Εισαγωγή_εξέτασηςRowDeleted As Εισαγωγή_εξέτασηςRowChangeEventHandler
        
    End Class
    
End Class
