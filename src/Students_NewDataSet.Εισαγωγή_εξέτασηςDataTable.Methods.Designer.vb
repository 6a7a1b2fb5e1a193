Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Εισαγωγή_εξέτασηςDataTable
        Inherits Global.System.Data.TypedTableBase(Of Εισαγωγή_εξέτασηςRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Γραπτό_διαγώνισμαColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΓραπτό_διαγώνισμα
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Γραπτό_τέστColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΓραπτό_τέστ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Φωτοκουίζ_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτοκουίζ_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Φωτοκουίζ_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΦωτοκουίζ_2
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
        Public ReadOnly Property _Total_Score__Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnTotal_Score__
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_Score_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Score_20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Εισαγωγή_εξέτασηςRow
            Get
                Return CType(Me.Rows(index),Εισαγωγή_εξέτασηςRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddΕισαγωγή_εξέτασηςRow(ByVal row As Εισαγωγή_εξέτασηςRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddΕισαγωγή_εξέτασηςRow( _
                    ByVal Κωδικός_μαθητή As Integer,  _
                    ByVal Επώνυμο As String,  _
                    ByVal Όνομα As String,  _
                    ByVal Ημερομηνία As Date,  _
                    ByVal _Σωστό_Λάθος As Integer,  _
                    ByVal Αντιστοίχηση As Integer,  _
                    ByVal Επιλογή_σωστού As Integer,  _
                    ByVal Συμπλήρωση_κενού As Integer,  _
                    ByVal Προφορική_εξέταση As Integer,  _
                    ByVal Γραπτό_διαγώνισμα As Integer,  _
                    ByVal Γραπτό_τέστ As Integer,  _
                    ByVal Φωτοκουίζ_1 As Integer,  _
                    ByVal Φωτοκουίζ_2 As Integer,  _
                    ByVal Ενότητα As String,  _
                    ByVal Ομάδα As String,  _
                    ByVal _Total_Score__ As Decimal,  _
                    ByVal Total_Score_20 As Decimal) As Εισαγωγή_εξέτασηςRow
            Dim rowΕισαγωγή_εξέτασηςRow As Εισαγωγή_εξέτασηςRow = CType(Me.NewRow,Εισαγωγή_εξέτασηςRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Κωδικός_μαθητή, Επώνυμο, Όνομα, Ημερομηνία, _Σωστό_Λάθος, Αντιστοίχηση, Επιλογή_σωστού, Συμπλήρωση_κενού, Προφορική_εξέταση, Γραπτό_διαγώνισμα, Γραπτό_τέστ, Φωτοκουίζ_1, Φωτοκουίζ_2, Ενότητα, Ομάδα, _Total_Score__, Total_Score_20}
            rowΕισαγωγή_εξέτασηςRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowΕισαγωγή_εξέτασηςRow)
            Return rowΕισαγωγή_εξέτασηςRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός_εξέτασης(ByVal Κωδικός_εξέτασης As Integer) As Εισαγωγή_εξέτασηςRow
            Return CType(Me.Rows.Find(New Object() {Κωδικός_εξέτασης}),Εισαγωγή_εξέτασηςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Εισαγωγή_εξέτασηςDataTable = CType(MyBase.Clone,Εισαγωγή_εξέτασηςDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Εισαγωγή_εξέτασηςDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnΚωδικός_εξέτασης = MyBase.Columns("Κωδικός εξέτασης")
            Me.columnΚωδικός_μαθητή = MyBase.Columns("Κωδικός μαθητή")
            Me.columnΕπώνυμο = MyBase.Columns("Επώνυμο")
            Me.columnΌνομα = MyBase.Columns("Όνομα")
            Me.columnΗμερομηνία = MyBase.Columns("Ημερομηνία")
            Me._columnΣωστό_Λάθος = MyBase.Columns("Σωστό-Λάθος")
            Me.columnΑντιστοίχηση = MyBase.Columns("Αντιστοίχηση")
            Me.columnΕπιλογή_σωστού = MyBase.Columns("Επιλογή σωστού")
            Me.columnΣυμπλήρωση_κενού = MyBase.Columns("Συμπλήρωση κενού")
            Me.columnΠροφορική_εξέταση = MyBase.Columns("Προφορική εξέταση")
            Me.columnΓραπτό_διαγώνισμα = MyBase.Columns("Γραπτό διαγώνισμα")
            Me.columnΓραπτό_τέστ = MyBase.Columns("Γραπτό τέστ")
            Me.columnΦωτοκουίζ_1 = MyBase.Columns("Φωτοκουίζ 1")
            Me.columnΦωτοκουίζ_2 = MyBase.Columns("Φωτοκουίζ 2")
            Me.columnΕνότητα = MyBase.Columns("Ενότητα")
            Me.columnΟμάδα = MyBase.Columns("Ομάδα")
            Me._columnTotal_Score__ = MyBase.Columns("Total Score %")
            Me.columnTotal_Score_20 = MyBase.Columns("Total Score 20")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnΚωδικός_εξέτασης = New Global.System.Data.DataColumn("Κωδικός εξέτασης", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚωδικός_εξέτασης)
            Me.columnΚωδικός_μαθητή = New Global.System.Data.DataColumn("Κωδικός μαθητή", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚωδικός_μαθητή)
            Me.columnΕπώνυμο = New Global.System.Data.DataColumn("Επώνυμο", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕπώνυμο)
            Me.columnΌνομα = New Global.System.Data.DataColumn("Όνομα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΌνομα)
            Me.columnΗμερομηνία = New Global.System.Data.DataColumn("Ημερομηνία", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΗμερομηνία)
            Me._columnΣωστό_Λάθος = New Global.System.Data.DataColumn("Σωστό-Λάθος", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnΣωστό_Λάθος.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnΣωστό_Λάθος")
            Me._columnΣωστό_Λάθος.ExtendedProperties.Add("Generator_UserColumnName", "Σωστό-Λάθος")
            MyBase.Columns.Add(Me._columnΣωστό_Λάθος)
            Me.columnΑντιστοίχηση = New Global.System.Data.DataColumn("Αντιστοίχηση", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑντιστοίχηση)
            Me.columnΕπιλογή_σωστού = New Global.System.Data.DataColumn("Επιλογή σωστού", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕπιλογή_σωστού)
            Me.columnΣυμπλήρωση_κενού = New Global.System.Data.DataColumn("Συμπλήρωση κενού", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΣυμπλήρωση_κενού)
            Me.columnΠροφορική_εξέταση = New Global.System.Data.DataColumn("Προφορική εξέταση", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠροφορική_εξέταση)
            Me.columnΓραπτό_διαγώνισμα = New Global.System.Data.DataColumn("Γραπτό διαγώνισμα", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΓραπτό_διαγώνισμα)
            Me.columnΓραπτό_τέστ = New Global.System.Data.DataColumn("Γραπτό τέστ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΓραπτό_τέστ)
            Me.columnΦωτοκουίζ_1 = New Global.System.Data.DataColumn("Φωτοκουίζ 1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτοκουίζ_1)
            Me.columnΦωτοκουίζ_2 = New Global.System.Data.DataColumn("Φωτοκουίζ 2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΦωτοκουίζ_2)
            Me.columnΕνότητα = New Global.System.Data.DataColumn("Ενότητα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕνότητα)
            Me.columnΟμάδα = New Global.System.Data.DataColumn("Ομάδα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΟμάδα)
            Me._columnTotal_Score__ = New Global.System.Data.DataColumn("Total Score %", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTotal_Score__.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTotal_Score__")
            Me._columnTotal_Score__.ExtendedProperties.Add("Generator_UserColumnName", "Total Score %")
            MyBase.Columns.Add(Me._columnTotal_Score__)
            Me.columnTotal_Score_20 = New Global.System.Data.DataColumn("Total Score 20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Score_20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnΚωδικός_εξέτασης}, true))
            Me.columnΚωδικός_εξέτασης.AutoIncrement = true
            Me.columnΚωδικός_εξέτασης.AutoIncrementSeed = -1
            Me.columnΚωδικός_εξέτασης.AutoIncrementStep = -1
            Me.columnΚωδικός_εξέτασης.AllowDBNull = false
            Me.columnΚωδικός_εξέτασης.ReadOnly = true
            Me.columnΚωδικός_εξέτασης.Unique = true
            Me.columnΚωδικός_μαθητή.AllowDBNull = false
            Me.columnΕπώνυμο.MaxLength = 100
            Me.columnΌνομα.MaxLength = 100
            Me.columnΕνότητα.MaxLength = 100
            Me.columnΟμάδα.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewΕισαγωγή_εξέτασηςRow() As Εισαγωγή_εξέτασηςRow
            Return CType(Me.NewRow,Εισαγωγή_εξέτασηςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Εισαγωγή_εξέτασηςRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Εισαγωγή_εξέτασηςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Εισαγωγή_εξέτασηςRowChangedEvent) Is Nothing) Then
                RaiseEvent Εισαγωγή_εξέτασηςRowChanged(Me, New Εισαγωγή_εξέτασηςRowChangeEvent(CType(e.Row,Εισαγωγή_εξέτασηςRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Εισαγωγή_εξέτασηςRowChangingEvent) Is Nothing) Then
                RaiseEvent Εισαγωγή_εξέτασηςRowChanging(Me, New Εισαγωγή_εξέτασηςRowChangeEvent(CType(e.Row,Εισαγωγή_εξέτασηςRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Εισαγωγή_εξέτασηςRowDeletedEvent) Is Nothing) Then
                RaiseEvent Εισαγωγή_εξέτασηςRowDeleted(Me, New Εισαγωγή_εξέτασηςRowChangeEvent(CType(e.Row,Εισαγωγή_εξέτασηςRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Εισαγωγή_εξέτασηςRowDeletingEvent) Is Nothing) Then
                RaiseEvent Εισαγωγή_εξέτασηςRowDeleting(Me, New Εισαγωγή_εξέτασηςRowChangeEvent(CType(e.Row,Εισαγωγή_εξέτασηςRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveΕισαγωγή_εξέτασηςRow(ByVal row As Εισαγωγή_εξέτασηςRow)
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
            attribute2.FixedValue = "Εισαγωγή_εξέτασηςDataTable"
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
    Partial Public Class Εισαγωγή_ΜαθητώνDataTable
        Inherits Global.System.Data.TypedTableBase(Of Εισαγωγή_ΜαθητώνRow)
        
        Private columnΚωδικός_μαθητή As Global.System.Data.DataColumn
        
        Private columnΕπώνυμο As Global.System.Data.DataColumn
        
        Private columnΌνομα As Global.System.Data.DataColumn
        
        Private columnΠατρώνυμο As Global.System.Data.DataColumn
        
        Private columnΤάξη As Global.System.Data.DataColumn
        
        Private columnΦωτο As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnLesson_1 As Global.System.Data.DataColumn
        
        Private columnPeriod_A1 As Global.System.Data.DataColumn
        
        Private columnPeriod_B1 As Global.System.Data.DataColumn
        
        Private columnPeriod_C1 As Global.System.Data.DataColumn
        
        Private columnFinal_Exams_1 As Global.System.Data.DataColumn
        
        Private columnFinal_Grade_1 As Global.System.Data.DataColumn
        
        Private columnLesson_2 As Global.System.Data.DataColumn
        
        Private columnPeriod_A2 As Global.System.Data.DataColumn
        
        Private columnPeriod_B2 As Global.System.Data.DataColumn
        
        Private columnPeriod_C2 As Global.System.Data.DataColumn
        
        Private columnFinal_Exams_2 As Global.System.Data.DataColumn
        
        Private columnFinal_Grade_2 As Global.System.Data.DataColumn
        
        Private columnLesson_3 As Global.System.Data.DataColumn
        
        Private columnPeriod_A3 As Global.System.Data.DataColumn
        
        Private columnPeriod_B3 As Global.System.Data.DataColumn
        
        Private columnPeriod_C3 As Global.System.Data.DataColumn
        
        Private columnFinal_Exams_3 As Global.System.Data.DataColumn
        
        Private columnFinal_Grade_3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Εισαγωγή Μαθητών"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
