Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Φωτοκουίζ_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Φωτοκουίζ_2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Φωτοκουίζ_2RowDeleting(Me, New Φωτοκουίζ_2RowChangeEvent(CType(e.Row,Φωτοκουίζ_2Row), e.Action))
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
            Dim ds As StudentsDataSet = New StudentsDataSet()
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Right_Scanning_AnswersRow
        Inherits Global.System.Data.DataRow
        
        Private tableRight_Scanning_Answers As Right_Scanning_AnswersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRight_Scanning_Answers = CType(Me.Table,Right_Scanning_AnswersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Exercise() As Integer
            Get
                Return CType(Me(Me.tableRight_Scanning_Answers.ID_ExerciseColumn),Integer)
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.ID_ExerciseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Course_PQ1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.Course_PQ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Course PQ1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.Course_PQ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capter_PQ1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.Capter_PQ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Capter PQ1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.Capter_PQ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBA1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBA1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBA1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBA2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBA2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBA2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBA3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBA3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBA3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBA4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBA4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBA4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBA5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBA5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBA5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBA5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBB1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBB1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBB1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBB2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBB2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBB2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBB3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBB3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBB3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBB4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBB4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBB4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBB4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBB5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBB5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBB5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBB5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBC1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBC1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBC1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBC2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBC2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBC2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBC3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBC3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBC3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBC3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBC4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBC4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBC4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBC4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBC5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBC5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBC5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBC5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBD1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBD1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBD1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBD2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBD2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBD2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBD3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBD3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBD3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBD4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBD4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBD4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBD5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBD5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBD5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBE1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBE1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBE1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBE2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBE2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBE2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBE3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBE3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBE3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBE4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBE4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBE4' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBE5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.RBE5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBE5' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.RBE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2A1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2A1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2A1' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2A2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2A2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2A2' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PQ2A3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRight_Scanning_Answers.PQ2A3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PQ2A3' in table 'Right Scanning Answers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRight_Scanning_Answers.PQ2A3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
