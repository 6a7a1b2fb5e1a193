Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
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
        Public Overloads Function AddRight_Scanning_AnswersRow( _
                    ByVal Course_PQ1 As String,  _
                    ByVal Capter_PQ1 As String,  _
                    ByVal RBA1 As Boolean,  _
                    ByVal RBA2 As Boolean,  _
                    ByVal RBA3 As Boolean,  _
                    ByVal RBA4 As Boolean,  _
                    ByVal RBA5 As Boolean,  _
                    ByVal RBB1 As Boolean,  _
                    ByVal RBB2 As Boolean,  _
                    ByVal RBB3 As Boolean,  _
                    ByVal RBB4 As Boolean,  _
                    ByVal RBB5 As Boolean,  _
                    ByVal RBC1 As Boolean,  _
                    ByVal RBC2 As Boolean,  _
                    ByVal RBC3 As Boolean,  _
                    ByVal RBC4 As Boolean,  _
                    ByVal RBC5 As Boolean,  _
                    ByVal RBD1 As Boolean,  _
                    ByVal RBD2 As Boolean,  _
                    ByVal RBD3 As Boolean,  _
                    ByVal RBD4 As Boolean,  _
                    ByVal RBD5 As Boolean,  _
                    ByVal RBE1 As Boolean,  _
                    ByVal RBE2 As Boolean,  _
                    ByVal RBE3 As Boolean,  _
                    ByVal RBE4 As Boolean,  _
                    ByVal RBE5 As Boolean,  _
                    ByVal PQ2A1 As Boolean,  _
                    ByVal PQ2A2 As Boolean,  _
                    ByVal PQ2A3 As Boolean,  _
                    ByVal PQ2A4 As Boolean,  _
                    ByVal PQ2A5 As Boolean,  _
                    ByVal PQ2B1 As Boolean,  _
                    ByVal PQ2B2 As Boolean,  _
                    ByVal PQ2B3 As Boolean,  _
                    ByVal PQ2B4 As Boolean,  _
                    ByVal PQ2B5 As Boolean,  _
                    ByVal PQ2C1 As Boolean,  _
                    ByVal PQ2C2 As Boolean,  _
                    ByVal PQ2C3 As Boolean,  _
                    ByVal PQ2C4 As Boolean,  _
                    ByVal PQ2C5 As Boolean,  _
                    ByVal PQ2D1 As Boolean,  _
                    ByVal PQ2D2 As Boolean,  _
                    ByVal PQ2D3 As Boolean,  _
                    ByVal PQ2D4 As Boolean,  _
                    ByVal PQ2D5 As Boolean,  _
                    ByVal PQ2E1 As Boolean,  _
                    ByVal PQ2E2 As Boolean,  _
                    ByVal PQ2E3 As Boolean,  _
                    ByVal PQ2E4 As Boolean,  _
                    ByVal PQ2E5 As Boolean,  _
                    ByVal TF1T As Boolean,  _
                    ByVal TF1F As Boolean,  _
                    ByVal TF2T As Boolean,  _
                    ByVal TF2F As Boolean,  _
                    ByVal TF3T As Boolean,  _
                    ByVal TF3F As Boolean,  _
                    ByVal TF4T As Boolean,  _
                    ByVal TF4F As Boolean,  _
                    ByVal TF5T As Boolean,  _
                    ByVal TF5F As Boolean,  _
                    ByVal MATCA1 As Boolean,  _
                    ByVal MATCA2 As Boolean,  _
                    ByVal MATCA3 As Boolean,  _
                    ByVal MATCA4 As Boolean,  _
                    ByVal MATCA5 As Boolean,  _
                    ByVal MATCB1 As Boolean,  _
                    ByVal MATCB2 As Boolean,  _
                    ByVal MATCB3 As Boolean,  _
                    ByVal MATCB4 As Boolean,  _
                    ByVal MATCB5 As Boolean,  _
                    ByVal MATCC1 As Boolean,  _
                    ByVal MATCC2 As Boolean,  _
                    ByVal MATCC3 As Boolean,  _
                    ByVal MATCC4 As Boolean,  _
                    ByVal MATCC5 As Boolean,  _
                    ByVal MATCD1 As Boolean,  _
                    ByVal MATCD2 As Boolean,  _
                    ByVal MATCD3 As Boolean,  _
                    ByVal MATCD4 As Boolean,  _
                    ByVal MATCD5 As Boolean,  _
                    ByVal MATCE1 As Boolean,  _
                    ByVal MATCE2 As Boolean,  _
                    ByVal MATCE3 As Boolean,  _
                    ByVal MATCE4 As Boolean,  _
                    ByVal MATCE5 As Boolean,  _
                    ByVal MC1A As Boolean,  _
                    ByVal MC1B As Boolean,  _
                    ByVal MC1C As Boolean,  _
                    ByVal MC1D As Boolean,  _
                    ByVal MC1E As Boolean,  _
                    ByVal MC2A As Boolean,  _
                    ByVal MC2B As Boolean,  _
                    ByVal MC2C As Boolean,  _
                    ByVal MC2D As Boolean,  _
                    ByVal MC2E As Boolean,  _
                    ByVal MC3A As Boolean,  _
                    ByVal MC3B As Boolean,  _
                    ByVal MC3C As Boolean,  _
                    ByVal MC3D As Boolean,  _
                    ByVal MC3E As Boolean,  _
                    ByVal MC4A As Boolean,  _
                    ByVal MC4B As Boolean,  _
                    ByVal MC4C As Boolean,  _
                    ByVal MC4D As Boolean,  _
                    ByVal MC4E As Boolean,  _
                    ByVal MC5A As Boolean,  _
                    ByVal MC5B As Boolean,  _
                    ByVal MC5C As Boolean,  _
                    ByVal MC5D As Boolean,  _
                    ByVal MC5E As Boolean,  _
                    ByVal FW1A As Boolean,  _
                    ByVal FW1B As Boolean,  _
                    ByVal FW1C As Boolean,  _
                    ByVal FW1D As Boolean,  _
                    ByVal FW1E As Boolean,  _
                    ByVal FW2A As Boolean,  _
                    ByVal FW2B As Boolean,  _
                    ByVal FW2C As Boolean,  _
                    ByVal FW2D As Boolean,  _
                    ByVal FW2E As Boolean,  _
                    ByVal FW3A As Boolean,  _
                    ByVal FW3B As Boolean,  _
                    ByVal FW3C As Boolean,  _
                    ByVal FW3D As Boolean,  _
                    ByVal FW3E As Boolean,  _
                    ByVal FW4A As Boolean,  _
                    ByVal FW4B As Boolean,  _
                    ByVal FW4C As Boolean,  _
                    ByVal FW4D As Boolean,  _
                    ByVal FW4E As Boolean,  _
                    ByVal FW5A As Boolean,  _
                    ByVal FW5B As Boolean,  _
                    ByVal FW5C As Boolean,  _
                    ByVal FW5D As Boolean,  _
                    ByVal FW5E As Boolean) As Right_Scanning_AnswersRow
            Dim rowRight_Scanning_AnswersRow As Right_Scanning_AnswersRow = CType(Me.NewRow, Right_Scanning_AnswersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Course_PQ1, Capter_PQ1, RBA1, RBA2, RBA3, RBA4, RBA5, RBB1, RBB2, RBB3, RBB4, RBB5, RBC1, RBC2, RBC3, RBC4, RBC5, RBD1, RBD2, RBD3, RBD4, RBD5, RBE1, RBE2, RBE3, RBE4, RBE5, PQ2A1, PQ2A2, PQ2A3, PQ2A4, PQ2A5, PQ2B1, PQ2B2, PQ2B3, PQ2B4, PQ2B5, PQ2C1, PQ2C2, PQ2C3, PQ2C4, PQ2C5, PQ2D1, PQ2D2, PQ2D3, PQ2D4, PQ2D5, PQ2E1, PQ2E2, PQ2E3, PQ2E4, PQ2E5, TF1T, TF1F, TF2T, TF2F, TF3T, TF3F, TF4T, TF4F, TF5T, TF5F, MATCA1, MATCA2, MATCA3, MATCA4, MATCA5, MATCB1, MATCB2, MATCB3, MATCB4, MATCB5, MATCC1, MATCC2, MATCC3, MATCC4, MATCC5, MATCD1, MATCD2, MATCD3, MATCD4, MATCD5, MATCE1, MATCE2, MATCE3, MATCE4, MATCE5, MC1A, MC1B, MC1C, MC1D, MC1E, MC2A, MC2B, MC2C, MC2D, MC2E, MC3A, MC3B, MC3C, MC3D, MC3E, MC4A, MC4B, MC4C, MC4D, MC4E, MC5A, MC5B, MC5C, MC5D, MC5E, FW1A, FW1B, FW1C, FW1D, FW1E, FW2A, FW2B, FW2C, FW2D, FW2E, FW3A, FW3B, FW3C, FW3D, FW3E, FW4A, FW4B, FW4C, FW4D, FW4E, FW5A, FW5B, FW5C, FW5D, FW5E}
            rowRight_Scanning_AnswersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRight_Scanning_AnswersRow)
            Return rowRight_Scanning_AnswersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_Exercise(ByVal ID_Exercise As Integer) As Right_Scanning_AnswersRow
            Return CType(Me.Rows.Find(New Object() {ID_Exercise}),Right_Scanning_AnswersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Right_Scanning_AnswersDataTable = CType(MyBase.Clone,Right_Scanning_AnswersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Right_Scanning_AnswersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID_Exercise = MyBase.Columns("ID Exercise")
            Me.columnCourse_PQ1 = MyBase.Columns("Course PQ1")
            Me.columnCapter_PQ1 = MyBase.Columns("Capter PQ1")
            Me.columnRBA1 = MyBase.Columns("RBA1")
            Me.columnRBA2 = MyBase.Columns("RBA2")
            Me.columnRBA3 = MyBase.Columns("RBA3")
            Me.columnRBA4 = MyBase.Columns("RBA4")
            Me.columnRBA5 = MyBase.Columns("RBA5")
            Me.columnRBB1 = MyBase.Columns("RBB1")
            Me.columnRBB2 = MyBase.Columns("RBB2")
            Me.columnRBB3 = MyBase.Columns("RBB3")
            Me.columnRBB4 = MyBase.Columns("RBB4")
            Me.columnRBB5 = MyBase.Columns("RBB5")
            Me.columnRBC1 = MyBase.Columns("RBC1")
            Me.columnRBC2 = MyBase.Columns("RBC2")
            Me.columnRBC3 = MyBase.Columns("RBC3")
            Me.columnRBC4 = MyBase.Columns("RBC4")
            Me.columnRBC5 = MyBase.Columns("RBC5")
            Me.columnRBD1 = MyBase.Columns("RBD1")
            Me.columnRBD2 = MyBase.Columns("RBD2")
            Me.columnRBD3 = MyBase.Columns("RBD3")
            Me.columnRBD4 = MyBase.Columns("RBD4")
            Me.columnRBD5 = MyBase.Columns("RBD5")
            Me.columnRBE1 = MyBase.Columns("RBE1")
            Me.columnRBE2 = MyBase.Columns("RBE2")
            Me.columnRBE3 = MyBase.Columns("RBE3")
            Me.columnRBE4 = MyBase.Columns("RBE4")
            Me.columnRBE5 = MyBase.Columns("RBE5")
            Me.columnPQ2A1 = MyBase.Columns("PQ2A1")
            Me.columnPQ2A2 = MyBase.Columns("PQ2A2")
            Me.columnPQ2A3 = MyBase.Columns("PQ2A3")
            Me.columnPQ2A4 = MyBase.Columns("PQ2A4")
            Me.columnPQ2A5 = MyBase.Columns("PQ2A5")
            Me.columnPQ2B1 = MyBase.Columns("PQ2B1")
            Me.columnPQ2B2 = MyBase.Columns("PQ2B2")
            Me.columnPQ2B3 = MyBase.Columns("PQ2B3")
            Me.columnPQ2B4 = MyBase.Columns("PQ2B4")
            Me.columnPQ2B5 = MyBase.Columns("PQ2B5")
            Me.columnPQ2C1 = MyBase.Columns("PQ2C1")
            Me.columnPQ2C2 = MyBase.Columns("PQ2C2")
            Me.columnPQ2C3 = MyBase.Columns("PQ2C3")
            Me.columnPQ2C4 = MyBase.Columns("PQ2C4")
            Me.columnPQ2C5 = MyBase.Columns("PQ2C5")
            Me.columnPQ2D1 = MyBase.Columns("PQ2D1")
            Me.columnPQ2D2 = MyBase.Columns("PQ2D2")
            Me.columnPQ2D3 = MyBase.Columns("PQ2D3")
            Me.columnPQ2D4 = MyBase.Columns("PQ2D4")
            Me.columnPQ2D5 = MyBase.Columns("PQ2D5")
            Me.columnPQ2E1 = MyBase.Columns("PQ2E1")
            Me.columnPQ2E2 = MyBase.Columns("PQ2E2")
            Me.columnPQ2E3 = MyBase.Columns("PQ2E3")
            Me.columnPQ2E4 = MyBase.Columns("PQ2E4")
            Me.columnPQ2E5 = MyBase.Columns("PQ2E5")
            Me.columnTF1T = MyBase.Columns("TF1T")
            Me.columnTF1F = MyBase.Columns("TF1F")
            Me.columnTF2T = MyBase.Columns("TF2T")
            Me.columnTF2F = MyBase.Columns("TF2F")
            Me.columnTF3T = MyBase.Columns("TF3T")
            Me.columnTF3F = MyBase.Columns("TF3F")
            Me.columnTF4T = MyBase.Columns("TF4T")
            Me.columnTF4F = MyBase.Columns("TF4F")
            Me.columnTF5T = MyBase.Columns("TF5T")
            Me.columnTF5F = MyBase.Columns("TF5F")
            Me.columnMATCA1 = MyBase.Columns("MATCA1")
            Me.columnMATCA2 = MyBase.Columns("MATCA2")
            Me.columnMATCA3 = MyBase.Columns("MATCA3")
            Me.columnMATCA4 = MyBase.Columns("MATCA4")
            Me.columnMATCA5 = MyBase.Columns("MATCA5")
            Me.columnMATCB1 = MyBase.Columns("MATCB1")
            Me.columnMATCB2 = MyBase.Columns("MATCB2")
            Me.columnMATCB3 = MyBase.Columns("MATCB3")
            Me.columnMATCB4 = MyBase.Columns("MATCB4")
            Me.columnMATCB5 = MyBase.Columns("MATCB5")
            Me.columnMATCC1 = MyBase.Columns("MATCC1")
            Me.columnMATCC2 = MyBase.Columns("MATCC2")
            Me.columnMATCC3 = MyBase.Columns("MATCC3")
            Me.columnMATCC4 = MyBase.Columns("MATCC4")
            Me.columnMATCC5 = MyBase.Columns("MATCC5")
            Me.columnMATCD1 = MyBase.Columns("MATCD1")
            Me.columnMATCD2 = MyBase.Columns("MATCD2")
            Me.columnMATCD3 = MyBase.Columns("MATCD3")
            Me.columnMATCD4 = MyBase.Columns("MATCD4")
            Me.columnMATCD5 = MyBase.Columns("MATCD5")
            Me.columnMATCE1 = MyBase.Columns("MATCE1")
            Me.columnMATCE2 = MyBase.Columns("MATCE2")
            Me.columnMATCE3 = MyBase.Columns("MATCE3")
            Me.columnMATCE4 = MyBase.Columns("MATCE4")
            Me.columnMATCE5 = MyBase.Columns("MATCE5")
            Me.columnMC1A = MyBase.Columns("MC1A")
            Me.columnMC1B = MyBase.Columns("MC1B")
            Me.columnMC1C = MyBase.Columns("MC1C")
            Me.columnMC1D = MyBase.Columns("MC1D")
            Me.columnMC1E = MyBase.Columns("MC1E")
            Me.columnMC2A = MyBase.Columns("MC2A")
            Me.columnMC2B = MyBase.Columns("MC2B")
            Me.columnMC2C = MyBase.Columns("MC2C")
            Me.columnMC2D = MyBase.Columns("MC2D")
            Me.columnMC2E = MyBase.Columns("MC2E")
            Me.columnMC3A = MyBase.Columns("MC3A")
            Me.columnMC3B = MyBase.Columns("MC3B")
            Me.columnMC3C = MyBase.Columns("MC3C")
            Me.columnMC3D = MyBase.Columns("MC3D")
            Me.columnMC3E = MyBase.Columns("MC3E")
            Me.columnMC4A = MyBase.Columns("MC4A")
            Me.columnMC4B = MyBase.Columns("MC4B")
            Me.columnMC4C = MyBase.Columns("MC4C")
            Me.columnMC4D = MyBase.Columns("MC4D")
            Me.columnMC4E = MyBase.Columns("MC4E")
            Me.columnMC5A = MyBase.Columns("MC5A")
            Me.columnMC5B = MyBase.Columns("MC5B")
            Me.columnMC5C = MyBase.Columns("MC5C")
            Me.columnMC5D = MyBase.Columns("MC5D")
            Me.columnMC5E = MyBase.Columns("MC5E")
            Me.columnFW1A = MyBase.Columns("FW1A")
            Me.columnFW1B = MyBase.Columns("FW1B")
            Me.columnFW1C = MyBase.Columns("FW1C")
            Me.columnFW1D = MyBase.Columns("FW1D")
            Me.columnFW1E = MyBase.Columns("FW1E")
            Me.columnFW2A = MyBase.Columns("FW2A")
            Me.columnFW2B = MyBase.Columns("FW2B")
            Me.columnFW2C = MyBase.Columns("FW2C")
            Me.columnFW2D = MyBase.Columns("FW2D")
            Me.columnFW2E = MyBase.Columns("FW2E")
            Me.columnFW3A = MyBase.Columns("FW3A")
            Me.columnFW3B = MyBase.Columns("FW3B")
            Me.columnFW3C = MyBase.Columns("FW3C")
            Me.columnFW3D = MyBase.Columns("FW3D")
            Me.columnFW3E = MyBase.Columns("FW3E")
            Me.columnFW4A = MyBase.Columns("FW4A")
            Me.columnFW4B = MyBase.Columns("FW4B")
            Me.columnFW4C = MyBase.Columns("FW4C")
            Me.columnFW4D = MyBase.Columns("FW4D")
            Me.columnFW4E = MyBase.Columns("FW4E")
            Me.columnFW5A = MyBase.Columns("FW5A")
            Me.columnFW5B = MyBase.Columns("FW5B")
            Me.columnFW5C = MyBase.Columns("FW5C")
            Me.columnFW5D = MyBase.Columns("FW5D")
            Me.columnFW5E = MyBase.Columns("FW5E")
        End Sub
        
    End Class
    
End Class
