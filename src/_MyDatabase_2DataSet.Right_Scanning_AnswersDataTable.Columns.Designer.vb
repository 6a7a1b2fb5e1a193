Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Φωτοκουίζ_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Φωτοκουίζ_2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Φωτοκουίζ_2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Φωτοκουίζ_2RowDeleted(Me, New Φωτοκουίζ_2RowChangeEvent(CType(e.Row,Φωτοκουίζ_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Φωτοκουίζ_2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Φωτοκουίζ_2RowDeleting(Me, New Φωτοκουίζ_2RowChangeEvent(CType(e.Row,Φωτοκουίζ_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveΦωτοκουίζ_2Row(ByVal row As Φωτοκουίζ_2Row)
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
            attribute2.FixedValue = "Φωτοκουίζ_2DataTable"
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
    Partial Public Class Right_Scanning_AnswersDataTable
        Inherits Global.System.Data.TypedTableBase(Of Right_Scanning_AnswersRow)
        
        Private columnID_Exercise As Global.System.Data.DataColumn
        
        Private columnCourse_PQ1 As Global.System.Data.DataColumn
        
        Private columnCapter_PQ1 As Global.System.Data.DataColumn
        
        Private columnRBA1 As Global.System.Data.DataColumn
        
        Private columnRBA2 As Global.System.Data.DataColumn
        
        Private columnRBA3 As Global.System.Data.DataColumn
        
        Private columnRBA4 As Global.System.Data.DataColumn
        
        Private columnRBA5 As Global.System.Data.DataColumn
        
        Private columnRBB1 As Global.System.Data.DataColumn
        
        Private columnRBB2 As Global.System.Data.DataColumn
        
        Private columnRBB3 As Global.System.Data.DataColumn
        
        Private columnRBB4 As Global.System.Data.DataColumn
        
        Private columnRBB5 As Global.System.Data.DataColumn
        
        Private columnRBC1 As Global.System.Data.DataColumn
        
        Private columnRBC2 As Global.System.Data.DataColumn
        
        Private columnRBC3 As Global.System.Data.DataColumn
        
        Private columnRBC4 As Global.System.Data.DataColumn
        
        Private columnRBC5 As Global.System.Data.DataColumn
        
        Private columnRBD1 As Global.System.Data.DataColumn
        
        Private columnRBD2 As Global.System.Data.DataColumn
        
        Private columnRBD3 As Global.System.Data.DataColumn
        
        Private columnRBD4 As Global.System.Data.DataColumn
        
        Private columnRBD5 As Global.System.Data.DataColumn
        
        Private columnRBE1 As Global.System.Data.DataColumn
        
        Private columnRBE2 As Global.System.Data.DataColumn
        
        Private columnRBE3 As Global.System.Data.DataColumn
        
        Private columnRBE4 As Global.System.Data.DataColumn
        
        Private columnRBE5 As Global.System.Data.DataColumn
        
        Private columnPQ2A1 As Global.System.Data.DataColumn
        
        Private columnPQ2A2 As Global.System.Data.DataColumn
        
        Private columnPQ2A3 As Global.System.Data.DataColumn
        
        Private columnPQ2A4 As Global.System.Data.DataColumn
        
        Private columnPQ2A5 As Global.System.Data.DataColumn
        
        Private columnPQ2B1 As Global.System.Data.DataColumn
        
        Private columnPQ2B2 As Global.System.Data.DataColumn
        
        Private columnPQ2B3 As Global.System.Data.DataColumn
        
        Private columnPQ2B4 As Global.System.Data.DataColumn
        
        Private columnPQ2B5 As Global.System.Data.DataColumn
        
        Private columnPQ2C1 As Global.System.Data.DataColumn
        
        Private columnPQ2C2 As Global.System.Data.DataColumn
        
        Private columnPQ2C3 As Global.System.Data.DataColumn
        
        Private columnPQ2C4 As Global.System.Data.DataColumn
        
        Private columnPQ2C5 As Global.System.Data.DataColumn
        
        Private columnPQ2D1 As Global.System.Data.DataColumn
        
        Private columnPQ2D2 As Global.System.Data.DataColumn
        
        Private columnPQ2D3 As Global.System.Data.DataColumn
        
        Private columnPQ2D4 As Global.System.Data.DataColumn
        
        Private columnPQ2D5 As Global.System.Data.DataColumn
        
        Private columnPQ2E1 As Global.System.Data.DataColumn
        
        Private columnPQ2E2 As Global.System.Data.DataColumn
        
        Private columnPQ2E3 As Global.System.Data.DataColumn
        
        Private columnPQ2E4 As Global.System.Data.DataColumn
        
        Private columnPQ2E5 As Global.System.Data.DataColumn
        
        Private columnTF1T As Global.System.Data.DataColumn
        
        Private columnTF1F As Global.System.Data.DataColumn
        
        Private columnTF2T As Global.System.Data.DataColumn
        
        Private columnTF2F As Global.System.Data.DataColumn
        
        Private columnTF3T As Global.System.Data.DataColumn
        
        Private columnTF3F As Global.System.Data.DataColumn
        
        Private columnTF4T As Global.System.Data.DataColumn
        
        Private columnTF4F As Global.System.Data.DataColumn
        
        Private columnTF5T As Global.System.Data.DataColumn
        
        Private columnTF5F As Global.System.Data.DataColumn
        
        Private columnMATCA1 As Global.System.Data.DataColumn
        
        Private columnMATCA2 As Global.System.Data.DataColumn
        
        Private columnMATCA3 As Global.System.Data.DataColumn
        
        Private columnMATCA4 As Global.System.Data.DataColumn
        
        Private columnMATCA5 As Global.System.Data.DataColumn
        
        Private columnMATCB1 As Global.System.Data.DataColumn
        
        Private columnMATCB2 As Global.System.Data.DataColumn
        
        Private columnMATCB3 As Global.System.Data.DataColumn
        
        Private columnMATCB4 As Global.System.Data.DataColumn
        
        Private columnMATCB5 As Global.System.Data.DataColumn
        
        Private columnMATCC1 As Global.System.Data.DataColumn
        
        Private columnMATCC2 As Global.System.Data.DataColumn
        
        Private columnMATCC3 As Global.System.Data.DataColumn
        
        Private columnMATCC4 As Global.System.Data.DataColumn
        
        Private columnMATCC5 As Global.System.Data.DataColumn
        
        Private columnMATCD1 As Global.System.Data.DataColumn
        
        Private columnMATCD2 As Global.System.Data.DataColumn
        
        Private columnMATCD3 As Global.System.Data.DataColumn
        
        Private columnMATCD4 As Global.System.Data.DataColumn
        
        Private columnMATCD5 As Global.System.Data.DataColumn
        
        Private columnMATCE1 As Global.System.Data.DataColumn
        
        Private columnMATCE2 As Global.System.Data.DataColumn
        
        Private columnMATCE3 As Global.System.Data.DataColumn
        
        Private columnMATCE4 As Global.System.Data.DataColumn
        
        Private columnMATCE5 As Global.System.Data.DataColumn
        
        Private columnMC1A As Global.System.Data.DataColumn
        
        Private columnMC1B As Global.System.Data.DataColumn
        
        Private columnMC1C As Global.System.Data.DataColumn
        
        Private columnMC1D As Global.System.Data.DataColumn
        
        Private columnMC1E As Global.System.Data.DataColumn
        
        Private columnMC2A As Global.System.Data.DataColumn
        
        Private columnMC2B As Global.System.Data.DataColumn
        
        Private columnMC2C As Global.System.Data.DataColumn
        
        Private columnMC2D As Global.System.Data.DataColumn
        
        Private columnMC2E As Global.System.Data.DataColumn
        
        Private columnMC3A As Global.System.Data.DataColumn
        
        Private columnMC3B As Global.System.Data.DataColumn
        
        Private columnMC3C As Global.System.Data.DataColumn
        
        Private columnMC3D As Global.System.Data.DataColumn
        
        Private columnMC3E As Global.System.Data.DataColumn
        
        Private columnMC4A As Global.System.Data.DataColumn
        
        Private columnMC4B As Global.System.Data.DataColumn
        
        Private columnMC4C As Global.System.Data.DataColumn
        
        Private columnMC4D As Global.System.Data.DataColumn
        
        Private columnMC4E As Global.System.Data.DataColumn
        
        Private columnMC5A As Global.System.Data.DataColumn
        
        Private columnMC5B As Global.System.Data.DataColumn
        
        Private columnMC5C As Global.System.Data.DataColumn
        
        Private columnMC5D As Global.System.Data.DataColumn
        
        Private columnMC5E As Global.System.Data.DataColumn
        
        Private columnFW1A As Global.System.Data.DataColumn
        
        Private columnFW1B As Global.System.Data.DataColumn
        
        Private columnFW1C As Global.System.Data.DataColumn
        
        Private columnFW1D As Global.System.Data.DataColumn
        
        Private columnFW1E As Global.System.Data.DataColumn
        
        Private columnFW2A As Global.System.Data.DataColumn
        
        Private columnFW2B As Global.System.Data.DataColumn
        
        Private columnFW2C As Global.System.Data.DataColumn
        
        Private columnFW2D As Global.System.Data.DataColumn
        
        Private columnFW2E As Global.System.Data.DataColumn
        
        Private columnFW3A As Global.System.Data.DataColumn
        
        Private columnFW3B As Global.System.Data.DataColumn
        
        Private columnFW3C As Global.System.Data.DataColumn
        
        Private columnFW3D As Global.System.Data.DataColumn
        
        Private columnFW3E As Global.System.Data.DataColumn
        
        Private columnFW4A As Global.System.Data.DataColumn
        
        Private columnFW4B As Global.System.Data.DataColumn
        
        Private columnFW4C As Global.System.Data.DataColumn
        
        Private columnFW4D As Global.System.Data.DataColumn
        
        Private columnFW4E As Global.System.Data.DataColumn
        
        Private columnFW5A As Global.System.Data.DataColumn
        
        Private columnFW5B As Global.System.Data.DataColumn
        
        Private columnFW5C As Global.System.Data.DataColumn
        
        Private columnFW5D As Global.System.Data.DataColumn
        
        Private columnFW5E As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Right_Scanning_AnswersRowChanging As Right_Scanning_AnswersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Right_Scanning_AnswersRowChanged As Right_Scanning_AnswersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Right_Scanning_AnswersRowDeleting As Right_Scanning_AnswersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Right_Scanning_AnswersRowDeleted As Right_Scanning_AnswersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRight_Scanning_AnswersRow(ByVal row As Right_Scanning_AnswersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Right Scanning Answers"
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
        Public ReadOnly Property ID_ExerciseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Exercise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Course_PQ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourse_PQ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Capter_PQ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapter_PQ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBA5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBB4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBB5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2A1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2A3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2A4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2A4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2A5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2A5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2B2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2B3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2B3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2B4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2B4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2B5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2B5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2C1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2C2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2C3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2C4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2C5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2D1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2D2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2D3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2D4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2D4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2D5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2E1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2E1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2E2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2E2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2E3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2E3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2E4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2E4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PQ2E5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPQ2E5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF1TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF1T
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF2TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF2T
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF2F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF3TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF3T
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF3F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF4TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF4T
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF4F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF5TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF5T
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TF5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF5F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCA5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCB4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCB5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATCE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATCE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC2C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC2D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC2E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC3D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC3E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC4B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC4C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC4D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC4E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC5B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC5D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MC5EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC5E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW2C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW2D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW2E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW3D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW3E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW4B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW4C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW4D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW4E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW5B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW5D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FW5EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW5E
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Right_Scanning_AnswersRow
            Get
                Return CType(Me.Rows(index),Right_Scanning_AnswersRow)
            End Get
        End Property
        
    End Class
    
End Class
