Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Right_Scanning_AnswersDataTable
        Inherits Global.System.Data.TypedTableBase(Of Right_Scanning_AnswersRow)
        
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
            attribute2.FixedValue = "Right_Scanning_AnswersDataTable"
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
    Partial Public Class Ασκήσεις_αντιστοίχησηςDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_αντιστοίχησηςRow)
        
        Private columnΚωδικός_άσκησης As Global.System.Data.DataColumn
        
        Private columnΟμάδα As Global.System.Data.DataColumn
        
        Private columnΠρόταση_Α As Global.System.Data.DataColumn
        
        Private columnΠρόταση_Β As Global.System.Data.DataColumn
        
        Private columnΠρόταση_Γ As Global.System.Data.DataColumn
        
        Private columnΠρόταση_Δ As Global.System.Data.DataColumn
        
        Private columnΠρόταση_Ε As Global.System.Data.DataColumn
        
        Private columnΠρόταση_1 As Global.System.Data.DataColumn
        
        Private columnΠρόταση_2 As Global.System.Data.DataColumn
        
        Private columnΠρόταση_3 As Global.System.Data.DataColumn
        
        Private columnΠρόταση_4 As Global.System.Data.DataColumn
        
        Private columnΠρόταση_5 As Global.System.Data.DataColumn
        
        Private columnΕνότητα As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_Α As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_Β As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_Γ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_Δ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_Ε As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ασκήσεις αντιστοίχησης"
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
        Public ReadOnly Property ΟμάδαColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΟμάδα
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_ΑColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_Α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_ΒColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_Β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_ΓColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_Γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_ΔColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_Δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_ΕColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_Ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Πρόταση_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΠρόταση_5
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
        Public ReadOnly Property Απάντηση_ΑColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_Α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_ΒColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_Β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_ΓColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_Γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_ΔColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_Δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_ΕColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_Ε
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ασκήσεις_αντιστοίχησηςRow
            Get
                Return CType(Me.Rows(index),Ασκήσεις_αντιστοίχησηςRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_αντιστοίχησηςRowChanging As Ασκήσεις_αντιστοίχησηςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_αντιστοίχησηςRowChanged As Ασκήσεις_αντιστοίχησηςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_αντιστοίχησηςRowDeleting As Ασκήσεις_αντιστοίχησηςRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_αντιστοίχησηςRowDeleted As Ασκήσεις_αντιστοίχησηςRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddΑσκήσεις_αντιστοίχησηςRow(ByVal row As Ασκήσεις_αντιστοίχησηςRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddΑσκήσεις_αντιστοίχησηςRow(ByVal Ομάδα As String, ByVal Πρόταση_Α As String, ByVal Πρόταση_Β As String, ByVal Πρόταση_Γ As String, ByVal Πρόταση_Δ As String, ByVal Πρόταση_Ε As String, ByVal Πρόταση_1 As String, ByVal Πρόταση_2 As String, ByVal Πρόταση_3 As String, ByVal Πρόταση_4 As String, ByVal Πρόταση_5 As String, ByVal Ενότητα As String, ByVal Απάντηση_Α As String, ByVal Απάντηση_Β As String, ByVal Απάντηση_Γ As String, ByVal Απάντηση_Δ As String, ByVal Απάντηση_Ε As String) As Ασκήσεις_αντιστοίχησηςRow
            Dim rowΑσκήσεις_αντιστοίχησηςRow As Ασκήσεις_αντιστοίχησηςRow = CType(Me.NewRow,Ασκήσεις_αντιστοίχησηςRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ομάδα, Πρόταση_Α, Πρόταση_Β, Πρόταση_Γ, Πρόταση_Δ, Πρόταση_Ε, Πρόταση_1, Πρόταση_2, Πρόταση_3, Πρόταση_4, Πρόταση_5, Ενότητα, Απάντηση_Α, Απάντηση_Β, Απάντηση_Γ, Απάντηση_Δ, Απάντηση_Ε}
            rowΑσκήσεις_αντιστοίχησηςRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowΑσκήσεις_αντιστοίχησηςRow)
            Return rowΑσκήσεις_αντιστοίχησηςRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός_άσκησης(ByVal Κωδικός_άσκησης As Integer) As Ασκήσεις_αντιστοίχησηςRow
            Return CType(Me.Rows.Find(New Object() {Κωδικός_άσκησης}),Ασκήσεις_αντιστοίχησηςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ασκήσεις_αντιστοίχησηςDataTable = CType(MyBase.Clone,Ασκήσεις_αντιστοίχησηςDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ασκήσεις_αντιστοίχησηςDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnΚωδικός_άσκησης = MyBase.Columns("Κωδικός άσκησης")
            Me.columnΟμάδα = MyBase.Columns("Ομάδα")
            Me.columnΠρόταση_Α = MyBase.Columns("Πρόταση Α")
            Me.columnΠρόταση_Β = MyBase.Columns("Πρόταση Β")
            Me.columnΠρόταση_Γ = MyBase.Columns("Πρόταση Γ")
            Me.columnΠρόταση_Δ = MyBase.Columns("Πρόταση Δ")
            Me.columnΠρόταση_Ε = MyBase.Columns("Πρόταση Ε")
            Me.columnΠρόταση_1 = MyBase.Columns("Πρόταση 1")
            Me.columnΠρόταση_2 = MyBase.Columns("Πρόταση 2")
            Me.columnΠρόταση_3 = MyBase.Columns("Πρόταση 3")
            Me.columnΠρόταση_4 = MyBase.Columns("Πρόταση 4")
            Me.columnΠρόταση_5 = MyBase.Columns("Πρόταση 5")
            Me.columnΕνότητα = MyBase.Columns("Ενότητα")
            Me.columnΑπάντηση_Α = MyBase.Columns("Απάντηση Α")
            Me.columnΑπάντηση_Β = MyBase.Columns("Απάντηση Β")
            Me.columnΑπάντηση_Γ = MyBase.Columns("Απάντηση Γ")
            Me.columnΑπάντηση_Δ = MyBase.Columns("Απάντηση Δ")
            Me.columnΑπάντηση_Ε = MyBase.Columns("Απάντηση Ε")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnΚωδικός_άσκησης = New Global.System.Data.DataColumn("Κωδικός άσκησης", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚωδικός_άσκησης)
            Me.columnΟμάδα = New Global.System.Data.DataColumn("Ομάδα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΟμάδα)
            Me.columnΠρόταση_Α = New Global.System.Data.DataColumn("Πρόταση Α", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_Α)
            Me.columnΠρόταση_Β = New Global.System.Data.DataColumn("Πρόταση Β", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_Β)
            Me.columnΠρόταση_Γ = New Global.System.Data.DataColumn("Πρόταση Γ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_Γ)
            Me.columnΠρόταση_Δ = New Global.System.Data.DataColumn("Πρόταση Δ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_Δ)
            Me.columnΠρόταση_Ε = New Global.System.Data.DataColumn("Πρόταση Ε", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_Ε)
            Me.columnΠρόταση_1 = New Global.System.Data.DataColumn("Πρόταση 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_1)
            Me.columnΠρόταση_2 = New Global.System.Data.DataColumn("Πρόταση 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_2)
            Me.columnΠρόταση_3 = New Global.System.Data.DataColumn("Πρόταση 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_3)
            Me.columnΠρόταση_4 = New Global.System.Data.DataColumn("Πρόταση 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_4)
            Me.columnΠρόταση_5 = New Global.System.Data.DataColumn("Πρόταση 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΠρόταση_5)
            Me.columnΕνότητα = New Global.System.Data.DataColumn("Ενότητα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕνότητα)
            Me.columnΑπάντηση_Α = New Global.System.Data.DataColumn("Απάντηση Α", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_Α)
            Me.columnΑπάντηση_Β = New Global.System.Data.DataColumn("Απάντηση Β", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_Β)
            Me.columnΑπάντηση_Γ = New Global.System.Data.DataColumn("Απάντηση Γ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_Γ)
            Me.columnΑπάντηση_Δ = New Global.System.Data.DataColumn("Απάντηση Δ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_Δ)
            Me.columnΑπάντηση_Ε = New Global.System.Data.DataColumn("Απάντηση Ε", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_Ε)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnΚωδικός_άσκησης}, true))
            Me.columnΚωδικός_άσκησης.AutoIncrement = true
            Me.columnΚωδικός_άσκησης.AutoIncrementSeed = -1
            Me.columnΚωδικός_άσκησης.AutoIncrementStep = -1
            Me.columnΚωδικός_άσκησης.AllowDBNull = false
            Me.columnΚωδικός_άσκησης.ReadOnly = true
            Me.columnΚωδικός_άσκησης.Unique = true
            Me.columnΟμάδα.MaxLength = 100
            Me.columnΠρόταση_Α.MaxLength = 1000
            Me.columnΠρόταση_Β.MaxLength = 1000
            Me.columnΠρόταση_Γ.MaxLength = 1000
            Me.columnΠρόταση_Δ.MaxLength = 1000
            Me.columnΠρόταση_Ε.MaxLength = 1000
            Me.columnΠρόταση_1.MaxLength = 1000
            Me.columnΠρόταση_2.MaxLength = 1000
            Me.columnΠρόταση_3.MaxLength = 1000
            Me.columnΠρόταση_4.MaxLength = 1000
            Me.columnΠρόταση_5.MaxLength = 1000
            Me.columnΕνότητα.MaxLength = 100
            Me.columnΑπάντηση_Α.MaxLength = 100
            Me.columnΑπάντηση_Β.MaxLength = 100
            Me.columnΑπάντηση_Γ.MaxLength = 100
            Me.columnΑπάντηση_Δ.MaxLength = 100
            Me.columnΑπάντηση_Ε.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewΑσκήσεις_αντιστοίχησηςRow() As Ασκήσεις_αντιστοίχησηςRow
            Return CType(Me.NewRow,Ασκήσεις_αντιστοίχησηςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ασκήσεις_αντιστοίχησηςRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ασκήσεις_αντιστοίχησηςRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ασκήσεις_αντιστοίχησηςRowChanged(Me, New Ασκήσεις_αντιστοίχησηςRowChangeEvent(CType(e.Row,Ασκήσεις_αντιστοίχησηςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ασκήσεις_αντιστοίχησηςRowChanging(Me, New Ασκήσεις_αντιστοίχησηςRowChangeEvent(CType(e.Row,Ασκήσεις_αντιστοίχησηςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ασκήσεις_αντιστοίχησηςRowDeleted(Me, New Ασκήσεις_αντιστοίχησηςRowChangeEvent(CType(e.Row,Ασκήσεις_αντιστοίχησηςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ασκήσεις_αντιστοίχησηςRowDeleting(Me, New Ασκήσεις_αντιστοίχησηςRowChangeEvent(CType(e.Row,Ασκήσεις_αντιστοίχησηςRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveΑσκήσεις_αντιστοίχησηςRow(ByVal row As Ασκήσεις_αντιστοίχησηςRow)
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
            attribute2.FixedValue = "Ασκήσεις_αντιστοίχησηςDataTable"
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
    
End Class
