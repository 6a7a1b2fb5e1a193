Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_επιλογής_του_σωστούRow)
        
        Private columnΚωδικός__ερώτησης As Global.System.Data.DataColumn
        
        Private columnΕνότητα As Global.System.Data.DataColumn
        
        Private columnΟμάδα As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_1 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_1α As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_1α As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_1β As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_1β As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_1γ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_1γ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_1δ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_1δ As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_2 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_2α As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_2α As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_2β As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_2β As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_2γ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_2γ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_2δ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_2δ As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_3 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_3α As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_3α As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_3β As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_3β As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_3γ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_3γ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_3δ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_3δ As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_4 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_4α As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_4α As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_4β As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_4β As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_4γ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_4γ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_4δ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_4δ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_4ε As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_4ε As Global.System.Data.DataColumn
        
        Private columnΕρώτηση_5 As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_5α As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_5α As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_5β As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_5β_ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_5γ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_5γ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_5δ As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_5δ As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_5ε As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_5ε As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_1ε As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_1ε As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_2ε As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_2ε As Global.System.Data.DataColumn
        
        Private columnΑπάντηση_3ε As Global.System.Data.DataColumn
        
        Private columnΈλεγχος_3ε As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ασκήσεις επιλογής του σωστού"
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
        Public ReadOnly Property Κωδικός__ερώτησηςColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΚωδικός__ερώτησης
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
        Public ReadOnly Property Απάντηση_1αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_1α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_1αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_1α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_1βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_1β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_1βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_1β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_1γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_1γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_1γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_1γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_1δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_1δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_1δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_1δ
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
        Public ReadOnly Property Απάντηση_2αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_2α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_2αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_2α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_2βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_2β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_2βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_2β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_2γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_2γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_2γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_2γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_2δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_2δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_2δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_2δ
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
        Public ReadOnly Property Απάντηση_3αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_3α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_3αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_3α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_3βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_3β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_3βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_3β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_3γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_3γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_3γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_3γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_3δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_3δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_3δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_3δ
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
        Public ReadOnly Property Απάντηση_4αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_4α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_4αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_4α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_4βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_4β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_4βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_4β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_4γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_4γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_4γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_4γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_4δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_4δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_4δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_4δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_4εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_4ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_4εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_4ε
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
        Public ReadOnly Property Απάντηση_5αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_5α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_5αColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_5α
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_5βColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_5β
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_5β_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_5β_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_5γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_5γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_5γColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_5γ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_5δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_5δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_5δColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_5δ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_5εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_5ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_5εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_5ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_1εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_1ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_1εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_1ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_2εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_2ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_2εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_2ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Απάντηση_3εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΑπάντηση_3ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Έλεγχος_3εColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnΈλεγχος_3ε
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Ασκήσεις_επιλογής_του_σωστούRow
            Get
                Return CType(Me.Rows(index),Ασκήσεις_επιλογής_του_σωστούRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_επιλογής_του_σωστούRowChanging As Ασκήσεις_επιλογής_του_σωστούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_επιλογής_του_σωστούRowChanged As Ασκήσεις_επιλογής_του_σωστούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_επιλογής_του_σωστούRowDeleting As Ασκήσεις_επιλογής_του_σωστούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_επιλογής_του_σωστούRowDeleted As Ασκήσεις_επιλογής_του_σωστούRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddΑσκήσεις_επιλογής_του_σωστούRow(ByVal row As Ασκήσεις_επιλογής_του_σωστούRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddΑσκήσεις_επιλογής_του_σωστούRow( _
                    ByVal Ενότητα As String,  _
                    ByVal Ομάδα As String,  _
                    ByVal Ερώτηση_1 As String,  _
                    ByVal Απάντηση_1α As String,  _
                    ByVal Έλεγχος_1α As Boolean,  _
                    ByVal Απάντηση_1β As String,  _
                    ByVal Έλεγχος_1β As Boolean,  _
                    ByVal Απάντηση_1γ As String,  _
                    ByVal Έλεγχος_1γ As Boolean,  _
                    ByVal Απάντηση_1δ As String,  _
                    ByVal Έλεγχος_1δ As Boolean,  _
                    ByVal Ερώτηση_2 As String,  _
                    ByVal Απάντηση_2α As String,  _
                    ByVal Έλεγχος_2α As Boolean,  _
                    ByVal Απάντηση_2β As String,  _
                    ByVal Έλεγχος_2β As Boolean,  _
                    ByVal Απάντηση_2γ As String,  _
                    ByVal Έλεγχος_2γ As Boolean,  _
                    ByVal Απάντηση_2δ As String,  _
                    ByVal Έλεγχος_2δ As Boolean,  _
                    ByVal Ερώτηση_3 As String,  _
                    ByVal Απάντηση_3α As String,  _
                    ByVal Έλεγχος_3α As Boolean,  _
                    ByVal Απάντηση_3β As String,  _
                    ByVal Έλεγχος_3β As Boolean,  _
                    ByVal Απάντηση_3γ As String,  _
                    ByVal Έλεγχος_3γ As Boolean,  _
                    ByVal Απάντηση_3δ As String,  _
                    ByVal Έλεγχος_3δ As Boolean,  _
                    ByVal Ερώτηση_4 As String,  _
                    ByVal Απάντηση_4α As String,  _
                    ByVal Έλεγχος_4α As Boolean,  _
                    ByVal Απάντηση_4β As String,  _
                    ByVal Έλεγχος_4β As Boolean,  _
                    ByVal Απάντηση_4γ As String,  _
                    ByVal Έλεγχος_4γ As Boolean,  _
                    ByVal Απάντηση_4δ As String,  _
                    ByVal Έλεγχος_4δ As Boolean,  _
                    ByVal Απάντηση_4ε As String,  _
                    ByVal Έλεγχος_4ε As Boolean,  _
                    ByVal Ερώτηση_5 As String,  _
                    ByVal Απάντηση_5α As String,  _
                    ByVal Έλεγχος_5α As Boolean,  _
                    ByVal Απάντηση_5β As String,  _
                    ByVal Έλεγχος_5β_ As Boolean,  _
                    ByVal Απάντηση_5γ As String,  _
                    ByVal Έλεγχος_5γ As Boolean,  _
                    ByVal Απάντηση_5δ As String,  _
                    ByVal Έλεγχος_5δ As Boolean,  _
                    ByVal Απάντηση_5ε As String,  _
                    ByVal Έλεγχος_5ε As Boolean,  _
                    ByVal Απάντηση_1ε As String,  _
                    ByVal Έλεγχος_1ε As Boolean,  _
                    ByVal Απάντηση_2ε As String,  _
                    ByVal Έλεγχος_2ε As Boolean,  _
                    ByVal Απάντηση_3ε As String,  _
                    ByVal Έλεγχος_3ε As Boolean) As Ασκήσεις_επιλογής_του_σωστούRow
            Dim rowΑσκήσεις_επιλογής_του_σωστούRow As Ασκήσεις_επιλογής_του_σωστούRow = CType(Me.NewRow,Ασκήσεις_επιλογής_του_σωστούRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ενότητα, Ομάδα, Ερώτηση_1, Απάντηση_1α, Έλεγχος_1α, Απάντηση_1β, Έλεγχος_1β, Απάντηση_1γ, Έλεγχος_1γ, Απάντηση_1δ, Έλεγχος_1δ, Ερώτηση_2, Απάντηση_2α, Έλεγχος_2α, Απάντηση_2β, Έλεγχος_2β, Απάντηση_2γ, Έλεγχος_2γ, Απάντηση_2δ, Έλεγχος_2δ, Ερώτηση_3, Απάντηση_3α, Έλεγχος_3α, Απάντηση_3β, Έλεγχος_3β, Απάντηση_3γ, Έλεγχος_3γ, Απάντηση_3δ, Έλεγχος_3δ, Ερώτηση_4, Απάντηση_4α, Έλεγχος_4α, Απάντηση_4β, Έλεγχος_4β, Απάντηση_4γ, Έλεγχος_4γ, Απάντηση_4δ, Έλεγχος_4δ, Απάντηση_4ε, Έλεγχος_4ε, Ερώτηση_5, Απάντηση_5α, Έλεγχος_5α, Απάντηση_5β, Έλεγχος_5β_, Απάντηση_5γ, Έλεγχος_5γ, Απάντηση_5δ, Έλεγχος_5δ, Απάντηση_5ε, Έλεγχος_5ε, Απάντηση_1ε, Έλεγχος_1ε, Απάντηση_2ε, Έλεγχος_2ε, Απάντηση_3ε, Έλεγχος_3ε}
            rowΑσκήσεις_επιλογής_του_σωστούRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowΑσκήσεις_επιλογής_του_σωστούRow)
            Return rowΑσκήσεις_επιλογής_του_σωστούRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByΚωδικός__ερώτησης(ByVal Κωδικός__ερώτησης As Integer) As Ασκήσεις_επιλογής_του_σωστούRow
            Return CType(Me.Rows.Find(New Object() {Κωδικός__ερώτησης}),Ασκήσεις_επιλογής_του_σωστούRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ασκήσεις_επιλογής_του_σωστούDataTable = CType(MyBase.Clone,Ασκήσεις_επιλογής_του_σωστούDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ασκήσεις_επιλογής_του_σωστούDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnΚωδικός__ερώτησης = MyBase.Columns("Κωδικός  ερώτησης")
            Me.columnΕνότητα = MyBase.Columns("Ενότητα")
            Me.columnΟμάδα = MyBase.Columns("Ομάδα")
            Me.columnΕρώτηση_1 = MyBase.Columns("Ερώτηση 1")
            Me.columnΑπάντηση_1α = MyBase.Columns("Απάντηση 1α")
            Me.columnΈλεγχος_1α = MyBase.Columns("Έλεγχος 1α")
            Me.columnΑπάντηση_1β = MyBase.Columns("Απάντηση 1β")
            Me.columnΈλεγχος_1β = MyBase.Columns("Έλεγχος 1β")
            Me.columnΑπάντηση_1γ = MyBase.Columns("Απάντηση 1γ")
            Me.columnΈλεγχος_1γ = MyBase.Columns("Έλεγχος 1γ")
            Me.columnΑπάντηση_1δ = MyBase.Columns("Απάντηση 1δ")
            Me.columnΈλεγχος_1δ = MyBase.Columns("Έλεγχος 1δ")
            Me.columnΕρώτηση_2 = MyBase.Columns("Ερώτηση 2")
            Me.columnΑπάντηση_2α = MyBase.Columns("Απάντηση 2α")
            Me.columnΈλεγχος_2α = MyBase.Columns("Έλεγχος 2α")
            Me.columnΑπάντηση_2β = MyBase.Columns("Απάντηση 2β")
            Me.columnΈλεγχος_2β = MyBase.Columns("Έλεγχος 2β")
            Me.columnΑπάντηση_2γ = MyBase.Columns("Απάντηση 2γ")
            Me.columnΈλεγχος_2γ = MyBase.Columns("Έλεγχος 2γ")
            Me.columnΑπάντηση_2δ = MyBase.Columns("Απάντηση 2δ")
            Me.columnΈλεγχος_2δ = MyBase.Columns("Έλεγχος 2δ")
            Me.columnΕρώτηση_3 = MyBase.Columns("Ερώτηση 3")
            Me.columnΑπάντηση_3α = MyBase.Columns("Απάντηση 3α")
            Me.columnΈλεγχος_3α = MyBase.Columns("Έλεγχος 3α")
            Me.columnΑπάντηση_3β = MyBase.Columns("Απάντηση 3β")
            Me.columnΈλεγχος_3β = MyBase.Columns("Έλεγχος 3β")
            Me.columnΑπάντηση_3γ = MyBase.Columns("Απάντηση 3γ")
            Me.columnΈλεγχος_3γ = MyBase.Columns("Έλεγχος 3γ")
            Me.columnΑπάντηση_3δ = MyBase.Columns("Απάντηση 3δ")
            Me.columnΈλεγχος_3δ = MyBase.Columns("Έλεγχος 3δ")
            Me.columnΕρώτηση_4 = MyBase.Columns("Ερώτηση 4")
            Me.columnΑπάντηση_4α = MyBase.Columns("Απάντηση 4α")
            Me.columnΈλεγχος_4α = MyBase.Columns("Έλεγχος 4α")
            Me.columnΑπάντηση_4β = MyBase.Columns("Απάντηση 4β")
            Me.columnΈλεγχος_4β = MyBase.Columns("Έλεγχος 4β")
            Me.columnΑπάντηση_4γ = MyBase.Columns("Απάντηση 4γ")
            Me.columnΈλεγχος_4γ = MyBase.Columns("Έλεγχος 4γ")
            Me.columnΑπάντηση_4δ = MyBase.Columns("Απάντηση 4δ")
            Me.columnΈλεγχος_4δ = MyBase.Columns("Έλεγχος 4δ")
            Me.columnΑπάντηση_4ε = MyBase.Columns("Απάντηση 4ε")
            Me.columnΈλεγχος_4ε = MyBase.Columns("Έλεγχος 4ε")
            Me.columnΕρώτηση_5 = MyBase.Columns("Ερώτηση 5")
            Me.columnΑπάντηση_5α = MyBase.Columns("Απάντηση 5α")
            Me.columnΈλεγχος_5α = MyBase.Columns("Έλεγχος 5α")
            Me.columnΑπάντηση_5β = MyBase.Columns("Απάντηση 5β")
            Me.columnΈλεγχος_5β_ = MyBase.Columns("Έλεγχος 5β ")
            Me.columnΑπάντηση_5γ = MyBase.Columns("Απάντηση 5γ")
            Me.columnΈλεγχος_5γ = MyBase.Columns("Έλεγχος 5γ")
            Me.columnΑπάντηση_5δ = MyBase.Columns("Απάντηση 5δ")
            Me.columnΈλεγχος_5δ = MyBase.Columns("Έλεγχος 5δ")
            Me.columnΑπάντηση_5ε = MyBase.Columns("Απάντηση 5ε")
            Me.columnΈλεγχος_5ε = MyBase.Columns("Έλεγχος 5ε")
            Me.columnΑπάντηση_1ε = MyBase.Columns("Απάντηση 1ε")
            Me.columnΈλεγχος_1ε = MyBase.Columns("Έλεγχος 1ε")
            Me.columnΑπάντηση_2ε = MyBase.Columns("Απάντηση 2ε")
            Me.columnΈλεγχος_2ε = MyBase.Columns("Έλεγχος 2ε")
            Me.columnΑπάντηση_3ε = MyBase.Columns("Απάντηση 3ε")
            Me.columnΈλεγχος_3ε = MyBase.Columns("Έλεγχος 3ε")
        End Sub
        
    End Class
    
End Class
