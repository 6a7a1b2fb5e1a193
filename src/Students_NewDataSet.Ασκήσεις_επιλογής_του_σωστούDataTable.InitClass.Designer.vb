Option Strict Off
Option Explicit On

Partial Public Class Students_NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ασκήσεις_επιλογής_του_σωστούDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ασκήσεις_επιλογής_του_σωστούRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnΚωδικός__ερώτησης = New Global.System.Data.DataColumn("Κωδικός  ερώτησης", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΚωδικός__ερώτησης)
            Me.columnΕνότητα = New Global.System.Data.DataColumn("Ενότητα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕνότητα)
            Me.columnΟμάδα = New Global.System.Data.DataColumn("Ομάδα", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΟμάδα)
            Me.columnΕρώτηση_1 = New Global.System.Data.DataColumn("Ερώτηση 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_1)
            Me.columnΑπάντηση_1α = New Global.System.Data.DataColumn("Απάντηση 1α", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_1α)
            Me.columnΈλεγχος_1α = New Global.System.Data.DataColumn("Έλεγχος 1α", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_1α)
            Me.columnΑπάντηση_1β = New Global.System.Data.DataColumn("Απάντηση 1β", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_1β)
            Me.columnΈλεγχος_1β = New Global.System.Data.DataColumn("Έλεγχος 1β", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_1β)
            Me.columnΑπάντηση_1γ = New Global.System.Data.DataColumn("Απάντηση 1γ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_1γ)
            Me.columnΈλεγχος_1γ = New Global.System.Data.DataColumn("Έλεγχος 1γ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_1γ)
            Me.columnΑπάντηση_1δ = New Global.System.Data.DataColumn("Απάντηση 1δ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_1δ)
            Me.columnΈλεγχος_1δ = New Global.System.Data.DataColumn("Έλεγχος 1δ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_1δ)
            Me.columnΕρώτηση_2 = New Global.System.Data.DataColumn("Ερώτηση 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_2)
            Me.columnΑπάντηση_2α = New Global.System.Data.DataColumn("Απάντηση 2α", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_2α)
            Me.columnΈλεγχος_2α = New Global.System.Data.DataColumn("Έλεγχος 2α", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_2α)
            Me.columnΑπάντηση_2β = New Global.System.Data.DataColumn("Απάντηση 2β", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_2β)
            Me.columnΈλεγχος_2β = New Global.System.Data.DataColumn("Έλεγχος 2β", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_2β)
            Me.columnΑπάντηση_2γ = New Global.System.Data.DataColumn("Απάντηση 2γ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_2γ)
            Me.columnΈλεγχος_2γ = New Global.System.Data.DataColumn("Έλεγχος 2γ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_2γ)
            Me.columnΑπάντηση_2δ = New Global.System.Data.DataColumn("Απάντηση 2δ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_2δ)
            Me.columnΈλεγχος_2δ = New Global.System.Data.DataColumn("Έλεγχος 2δ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_2δ)
            Me.columnΕρώτηση_3 = New Global.System.Data.DataColumn("Ερώτηση 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_3)
            Me.columnΑπάντηση_3α = New Global.System.Data.DataColumn("Απάντηση 3α", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_3α)
            Me.columnΈλεγχος_3α = New Global.System.Data.DataColumn("Έλεγχος 3α", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_3α)
            Me.columnΑπάντηση_3β = New Global.System.Data.DataColumn("Απάντηση 3β", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_3β)
            Me.columnΈλεγχος_3β = New Global.System.Data.DataColumn("Έλεγχος 3β", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_3β)
            Me.columnΑπάντηση_3γ = New Global.System.Data.DataColumn("Απάντηση 3γ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_3γ)
            Me.columnΈλεγχος_3γ = New Global.System.Data.DataColumn("Έλεγχος 3γ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_3γ)
            Me.columnΑπάντηση_3δ = New Global.System.Data.DataColumn("Απάντηση 3δ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_3δ)
            Me.columnΈλεγχος_3δ = New Global.System.Data.DataColumn("Έλεγχος 3δ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_3δ)
            Me.columnΕρώτηση_4 = New Global.System.Data.DataColumn("Ερώτηση 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_4)
            Me.columnΑπάντηση_4α = New Global.System.Data.DataColumn("Απάντηση 4α", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_4α)
            Me.columnΈλεγχος_4α = New Global.System.Data.DataColumn("Έλεγχος 4α", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_4α)
            Me.columnΑπάντηση_4β = New Global.System.Data.DataColumn("Απάντηση 4β", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_4β)
            Me.columnΈλεγχος_4β = New Global.System.Data.DataColumn("Έλεγχος 4β", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_4β)
            Me.columnΑπάντηση_4γ = New Global.System.Data.DataColumn("Απάντηση 4γ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_4γ)
            Me.columnΈλεγχος_4γ = New Global.System.Data.DataColumn("Έλεγχος 4γ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_4γ)
            Me.columnΑπάντηση_4δ = New Global.System.Data.DataColumn("Απάντηση 4δ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_4δ)
            Me.columnΈλεγχος_4δ = New Global.System.Data.DataColumn("Έλεγχος 4δ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_4δ)
            Me.columnΑπάντηση_4ε = New Global.System.Data.DataColumn("Απάντηση 4ε", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_4ε)
            Me.columnΈλεγχος_4ε = New Global.System.Data.DataColumn("Έλεγχος 4ε", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_4ε)
            Me.columnΕρώτηση_5 = New Global.System.Data.DataColumn("Ερώτηση 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΕρώτηση_5)
            Me.columnΑπάντηση_5α = New Global.System.Data.DataColumn("Απάντηση 5α", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_5α)
            Me.columnΈλεγχος_5α = New Global.System.Data.DataColumn("Έλεγχος 5α", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_5α)
            Me.columnΑπάντηση_5β = New Global.System.Data.DataColumn("Απάντηση 5β", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_5β)
            Me.columnΈλεγχος_5β_ = New Global.System.Data.DataColumn("Έλεγχος 5β ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_5β_)
            Me.columnΑπάντηση_5γ = New Global.System.Data.DataColumn("Απάντηση 5γ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_5γ)
            Me.columnΈλεγχος_5γ = New Global.System.Data.DataColumn("Έλεγχος 5γ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_5γ)
            Me.columnΑπάντηση_5δ = New Global.System.Data.DataColumn("Απάντηση 5δ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_5δ)
            Me.columnΈλεγχος_5δ = New Global.System.Data.DataColumn("Έλεγχος 5δ", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_5δ)
            Me.columnΑπάντηση_5ε = New Global.System.Data.DataColumn("Απάντηση 5ε", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_5ε)
            Me.columnΈλεγχος_5ε = New Global.System.Data.DataColumn("Έλεγχος 5ε", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_5ε)
            Me.columnΑπάντηση_1ε = New Global.System.Data.DataColumn("Απάντηση 1ε", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_1ε)
            Me.columnΈλεγχος_1ε = New Global.System.Data.DataColumn("Έλεγχος 1ε", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_1ε)
            Me.columnΑπάντηση_2ε = New Global.System.Data.DataColumn("Απάντηση 2ε", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_2ε)
            Me.columnΈλεγχος_2ε = New Global.System.Data.DataColumn("Έλεγχος 2ε", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_2ε)
            Me.columnΑπάντηση_3ε = New Global.System.Data.DataColumn("Απάντηση 3ε", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΑπάντηση_3ε)
            Me.columnΈλεγχος_3ε = New Global.System.Data.DataColumn("Έλεγχος 3ε", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnΈλεγχος_3ε)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnΚωδικός__ερώτησης}, true))
            Me.columnΚωδικός__ερώτησης.AutoIncrement = true
            Me.columnΚωδικός__ερώτησης.AutoIncrementSeed = -1
            Me.columnΚωδικός__ερώτησης.AutoIncrementStep = -1
            Me.columnΚωδικός__ερώτησης.AllowDBNull = false
            Me.columnΚωδικός__ερώτησης.ReadOnly = true
            Me.columnΚωδικός__ερώτησης.Unique = true
            Me.columnΕνότητα.MaxLength = 100
            Me.columnΟμάδα.MaxLength = 100
            Me.columnΕρώτηση_1.MaxLength = 1000
            Me.columnΑπάντηση_1α.MaxLength = 100
            Me.columnΑπάντηση_1β.MaxLength = 100
            Me.columnΑπάντηση_1γ.MaxLength = 100
            Me.columnΑπάντηση_1δ.MaxLength = 100
            Me.columnΕρώτηση_2.MaxLength = 1000
            Me.columnΑπάντηση_2α.MaxLength = 100
            Me.columnΑπάντηση_2β.MaxLength = 100
            Me.columnΑπάντηση_2γ.MaxLength = 100
            Me.columnΑπάντηση_2δ.MaxLength = 100
            Me.columnΕρώτηση_3.MaxLength = 1000
            Me.columnΑπάντηση_3α.MaxLength = 100
            Me.columnΑπάντηση_3β.MaxLength = 100
            Me.columnΑπάντηση_3γ.MaxLength = 100
            Me.columnΑπάντηση_3δ.MaxLength = 100
            Me.columnΕρώτηση_4.MaxLength = 1000
            Me.columnΑπάντηση_4α.MaxLength = 100
            Me.columnΑπάντηση_4β.MaxLength = 100
            Me.columnΑπάντηση_4γ.MaxLength = 100
            Me.columnΑπάντηση_4δ.MaxLength = 100
            Me.columnΑπάντηση_4ε.MaxLength = 100
            Me.columnΕρώτηση_5.MaxLength = 1000
            Me.columnΑπάντηση_5α.MaxLength = 100
            Me.columnΑπάντηση_5β.MaxLength = 100
            Me.columnΑπάντηση_5γ.MaxLength = 100
            Me.columnΑπάντηση_5δ.MaxLength = 100
            Me.columnΑπάντηση_5ε.MaxLength = 100
            Me.columnΑπάντηση_1ε.MaxLength = 100
            Me.columnΑπάντηση_2ε.MaxLength = 100
            Me.columnΑπάντηση_3ε.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewΑσκήσεις_επιλογής_του_σωστούRow() As Ασκήσεις_επιλογής_του_σωστούRow
            Return CType(Me.NewRow,Ασκήσεις_επιλογής_του_σωστούRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ασκήσεις_επιλογής_του_σωστούRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ασκήσεις_επιλογής_του_σωστούRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ασκήσεις_επιλογής_του_σωστούRowChangedEvent) Is Nothing) Then
                RaiseEvent Ασκήσεις_επιλογής_του_σωστούRowChanged(Me, New Ασκήσεις_επιλογής_του_σωστούRowChangeEvent(CType(e.Row,Ασκήσεις_επιλογής_του_σωστούRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ασκήσεις_επιλογής_του_σωστούRowChangingEvent) Is Nothing) Then
                RaiseEvent Ασκήσεις_επιλογής_του_σωστούRowChanging(Me, New Ασκήσεις_επιλογής_του_σωστούRowChangeEvent(CType(e.Row,Ασκήσεις_επιλογής_του_σωστούRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ασκήσεις_επιλογής_του_σωστούRowDeletedEvent) Is Nothing) Then
                RaiseEvent Ασκήσεις_επιλογής_του_σωστούRowDeleted(Me, New Ασκήσεις_επιλογής_του_σωστούRowChangeEvent(CType(e.Row,Ασκήσεις_επιλογής_του_σωστούRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ασκήσεις_επιλογής_του_σωστούRowDeletingEvent) Is Nothing) Then
                RaiseEvent Ασκήσεις_επιλογής_του_σωστούRowDeleting(Me, New Ασκήσεις_επιλογής_του_σωστούRowChangeEvent(CType(e.Row,Ασκήσεις_επιλογής_του_σωστούRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveΑσκήσεις_επιλογής_του_σωστούRow(ByVal row As Ασκήσεις_επιλογής_του_σωστούRow)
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
            attribute2.FixedValue = "Ασκήσεις_επιλογής_του_σωστούDataTable"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowChanging As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowChanged As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowDeleting As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ασκήσεις_συμπλήρωσης_κενούRowDeleted As Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler
        
    End Class
    
End Class
