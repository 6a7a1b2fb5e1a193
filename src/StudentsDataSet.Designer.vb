Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StudentsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class StudentsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRight_Scanning_Answers As Right_Scanning_AnswersDataTable
    
    Private tableΑσκήσεις_αντιστοίχησης As Ασκήσεις_αντιστοίχησηςDataTable
    
    Private tableΑσκήσεις_επιλογής_του_σωστού As Ασκήσεις_επιλογής_του_σωστούDataTable
    
    Private tableΑσκήσεις_συμπλήρωσης_κενού As Ασκήσεις_συμπλήρωσης_κενούDataTable
    
    Private _tableΑσκήσεις_Σωστού_Λάθους As _Ασκήσεις_Σωστού_ΛάθουςDataTable
    
    Private tableΑσκήσεις_Φωτοκουίζ_1 As Ασκήσεις_Φωτοκουίζ_1DataTable
    
    Private tableΕισαγωγή_εξέτασης As Εισαγωγή_εξέτασηςDataTable
    
    Private tableΕισαγωγή_Μαθητών As Εισαγωγή_ΜαθητώνDataTable
    
    Private tableΦωτοκουίζ_2 As Φωτοκουίζ_2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Right Scanning Answers")) Is Nothing) Then
                MyBase.Tables.Add(New Right_Scanning_AnswersDataTable(ds.Tables("Right Scanning Answers")))
            End If
            If (Not (ds.Tables("Ασκήσεις αντιστοίχησης")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_αντιστοίχησηςDataTable(ds.Tables("Ασκήσεις αντιστοίχησης")))
            End If
            If (Not (ds.Tables("Ασκήσεις επιλογής του σωστού")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_επιλογής_του_σωστούDataTable(ds.Tables("Ασκήσεις επιλογής του σωστού")))
            End If
            If (Not (ds.Tables("Ασκήσεις συμπλήρωσης κενού")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_συμπλήρωσης_κενούDataTable(ds.Tables("Ασκήσεις συμπλήρωσης κενού")))
            End If
            If (Not (ds.Tables("Ασκήσεις Σωστού-Λάθους")) Is Nothing) Then
                MyBase.Tables.Add(New _Ασκήσεις_Σωστού_ΛάθουςDataTable(ds.Tables("Ασκήσεις Σωστού-Λάθους")))
            End If
            If (Not (ds.Tables("Ασκήσεις Φωτοκουίζ 1")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_Φωτοκουίζ_1DataTable(ds.Tables("Ασκήσεις Φωτοκουίζ 1")))
            End If
            If (Not (ds.Tables("Εισαγωγή εξέτασης")) Is Nothing) Then
                MyBase.Tables.Add(New Εισαγωγή_εξέτασηςDataTable(ds.Tables("Εισαγωγή εξέτασης")))
            End If
            If (Not (ds.Tables("Εισαγωγή Μαθητών")) Is Nothing) Then
                MyBase.Tables.Add(New Εισαγωγή_ΜαθητώνDataTable(ds.Tables("Εισαγωγή Μαθητών")))
            End If
            If (Not (ds.Tables("Φωτοκουίζ 2")) Is Nothing) Then
                MyBase.Tables.Add(New Φωτοκουίζ_2DataTable(ds.Tables("Φωτοκουίζ 2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Right_Scanning_Answers() As Right_Scanning_AnswersDataTable
        Get
            Return Me.tableRight_Scanning_Answers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ασκήσεις_αντιστοίχησης() As Ασκήσεις_αντιστοίχησηςDataTable
        Get
            Return Me.tableΑσκήσεις_αντιστοίχησης
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ασκήσεις_επιλογής_του_σωστού() As Ασκήσεις_επιλογής_του_σωστούDataTable
        Get
            Return Me.tableΑσκήσεις_επιλογής_του_σωστού
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ασκήσεις_συμπλήρωσης_κενού() As Ασκήσεις_συμπλήρωσης_κενούDataTable
        Get
            Return Me.tableΑσκήσεις_συμπλήρωσης_κενού
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Ασκήσεις_Σωστού_Λάθους() As _Ασκήσεις_Σωστού_ΛάθουςDataTable
        Get
            Return Me._tableΑσκήσεις_Σωστού_Λάθους
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ασκήσεις_Φωτοκουίζ_1() As Ασκήσεις_Φωτοκουίζ_1DataTable
        Get
            Return Me.tableΑσκήσεις_Φωτοκουίζ_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Εισαγωγή_εξέτασης() As Εισαγωγή_εξέτασηςDataTable
        Get
            Return Me.tableΕισαγωγή_εξέτασης
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Εισαγωγή_Μαθητών() As Εισαγωγή_ΜαθητώνDataTable
        Get
            Return Me.tableΕισαγωγή_Μαθητών
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Φωτοκουίζ_2() As Φωτοκουίζ_2DataTable
        Get
            Return Me.tableΦωτοκουίζ_2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public  Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As StudentsDataSet = CType(MyBase.Clone,StudentsDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Right Scanning Answers")) Is Nothing) Then
                MyBase.Tables.Add(New Right_Scanning_AnswersDataTable(ds.Tables("Right Scanning Answers")))
            End If
            If (Not (ds.Tables("Ασκήσεις αντιστοίχησης")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_αντιστοίχησηςDataTable(ds.Tables("Ασκήσεις αντιστοίχησης")))
            End If
            If (Not (ds.Tables("Ασκήσεις επιλογής του σωστού")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_επιλογής_του_σωστούDataTable(ds.Tables("Ασκήσεις επιλογής του σωστού")))
            End If
            If (Not (ds.Tables("Ασκήσεις συμπλήρωσης κενού")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_συμπλήρωσης_κενούDataTable(ds.Tables("Ασκήσεις συμπλήρωσης κενού")))
            End If
            If (Not (ds.Tables("Ασκήσεις Σωστού-Λάθους")) Is Nothing) Then
                MyBase.Tables.Add(New _Ασκήσεις_Σωστού_ΛάθουςDataTable(ds.Tables("Ασκήσεις Σωστού-Λάθους")))
            End If
            If (Not (ds.Tables("Ασκήσεις Φωτοκουίζ 1")) Is Nothing) Then
                MyBase.Tables.Add(New Ασκήσεις_Φωτοκουίζ_1DataTable(ds.Tables("Ασκήσεις Φωτοκουίζ 1")))
            End If
            If (Not (ds.Tables("Εισαγωγή εξέτασης")) Is Nothing) Then
                MyBase.Tables.Add(New Εισαγωγή_εξέτασηςDataTable(ds.Tables("Εισαγωγή εξέτασης")))
            End If
            If (Not (ds.Tables("Εισαγωγή Μαθητών")) Is Nothing) Then
                MyBase.Tables.Add(New Εισαγωγή_ΜαθητώνDataTable(ds.Tables("Εισαγωγή Μαθητών")))
            End If
            If (Not (ds.Tables("Φωτοκουίζ 2")) Is Nothing) Then
                MyBase.Tables.Add(New Φωτοκουίζ_2DataTable(ds.Tables("Φωτοκουίζ 2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRight_Scanning_Answers = CType(MyBase.Tables("Right Scanning Answers"),Right_Scanning_AnswersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRight_Scanning_Answers) Is Nothing) Then
                Me.tableRight_Scanning_Answers.InitVars
            End If
        End If
        Me.tableΑσκήσεις_αντιστοίχησης = CType(MyBase.Tables("Ασκήσεις αντιστοίχησης"),Ασκήσεις_αντιστοίχησηςDataTable)
        If (initTable = true) Then
            If (Not (Me.tableΑσκήσεις_αντιστοίχησης) Is Nothing) Then
                Me.tableΑσκήσεις_αντιστοίχησης.InitVars
            End If
        End If
        Me.tableΑσκήσεις_επιλογής_του_σωστού = CType(MyBase.Tables("Ασκήσεις επιλογής του σωστού"),Ασκήσεις_επιλογής_του_σωστούDataTable)
        If (initTable = true) Then
            If (Not (Me.tableΑσκήσεις_επιλογής_του_σωστού) Is Nothing) Then
                Me.tableΑσκήσεις_επιλογής_του_σωστού.InitVars
            End If
        End If
        Me.tableΑσκήσεις_συμπλήρωσης_κενού = CType(MyBase.Tables("Ασκήσεις συμπλήρωσης κενού"),Ασκήσεις_συμπλήρωσης_κενούDataTable)
        If (initTable = true) Then
            If (Not (Me.tableΑσκήσεις_συμπλήρωσης_κενού) Is Nothing) Then
                Me.tableΑσκήσεις_συμπλήρωσης_κενού.InitVars
            End If
        End If
        Me._tableΑσκήσεις_Σωστού_Λάθους = CType(MyBase.Tables("Ασκήσεις Σωστού-Λάθους"),_Ασκήσεις_Σωστού_ΛάθουςDataTable)
        If (initTable = true) Then
            If (Not (Me._tableΑσκήσεις_Σωστού_Λάθους) Is Nothing) Then
                Me._tableΑσκήσεις_Σωστού_Λάθους.InitVars
            End If
        End If
        Me.tableΑσκήσεις_Φωτοκουίζ_1 = CType(MyBase.Tables("Ασκήσεις Φωτοκουίζ 1"),Ασκήσεις_Φωτοκουίζ_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableΑσκήσεις_Φωτοκουίζ_1) Is Nothing) Then
                Me.tableΑσκήσεις_Φωτοκουίζ_1.InitVars
            End If
        End If
        Me.tableΕισαγωγή_εξέτασης = CType(MyBase.Tables("Εισαγωγή εξέτασης"),Εισαγωγή_εξέτασηςDataTable)
        If (initTable = true) Then
            If (Not (Me.tableΕισαγωγή_εξέτασης) Is Nothing) Then
                Me.tableΕισαγωγή_εξέτασης.InitVars
            End If
        End If
        Me.tableΕισαγωγή_Μαθητών = CType(MyBase.Tables("Εισαγωγή Μαθητών"),Εισαγωγή_ΜαθητώνDataTable)
        If (initTable = true) Then
            If (Not (Me.tableΕισαγωγή_Μαθητών) Is Nothing) Then
                Me.tableΕισαγωγή_Μαθητών.InitVars
            End If
        End If
        Me.tableΦωτοκουίζ_2 = CType(MyBase.Tables("Φωτοκουίζ 2"),Φωτοκουίζ_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableΦωτοκουίζ_2) Is Nothing) Then
                Me.tableΦωτοκουίζ_2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "StudentsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StudentsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRight_Scanning_Answers = New Right_Scanning_AnswersDataTable()
        MyBase.Tables.Add(Me.tableRight_Scanning_Answers)
        Me.tableΑσκήσεις_αντιστοίχησης = New Ασκήσεις_αντιστοίχησηςDataTable()
        MyBase.Tables.Add(Me.tableΑσκήσεις_αντιστοίχησης)
        Me.tableΑσκήσεις_επιλογής_του_σωστού = New Ασκήσεις_επιλογής_του_σωστούDataTable()
        MyBase.Tables.Add(Me.tableΑσκήσεις_επιλογής_του_σωστού)
        Me.tableΑσκήσεις_συμπλήρωσης_κενού = New Ασκήσεις_συμπλήρωσης_κενούDataTable()
        MyBase.Tables.Add(Me.tableΑσκήσεις_συμπλήρωσης_κενού)
        Me._tableΑσκήσεις_Σωστού_Λάθους = New _Ασκήσεις_Σωστού_ΛάθουςDataTable()
        MyBase.Tables.Add(Me._tableΑσκήσεις_Σωστού_Λάθους)
        Me.tableΑσκήσεις_Φωτοκουίζ_1 = New Ασκήσεις_Φωτοκουίζ_1DataTable()
        MyBase.Tables.Add(Me.tableΑσκήσεις_Φωτοκουίζ_1)
        Me.tableΕισαγωγή_εξέτασης = New Εισαγωγή_εξέτασηςDataTable()
        MyBase.Tables.Add(Me.tableΕισαγωγή_εξέτασης)
        Me.tableΕισαγωγή_Μαθητών = New Εισαγωγή_ΜαθητώνDataTable()
        MyBase.Tables.Add(Me.tableΕισαγωγή_Μαθητών)
        Me.tableΦωτοκουίζ_2 = New Φωτοκουίζ_2DataTable()
        MyBase.Tables.Add(Me.tableΦωτοκουίζ_2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRight_Scanning_Answers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeΑσκήσεις_αντιστοίχησης() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeΑσκήσεις_επιλογής_του_σωστού() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeΑσκήσεις_συμπλήρωσης_κενού() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Ασκήσεις_Σωστού_Λάθους() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeΑσκήσεις_Φωτοκουίζ_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeΕισαγωγή_εξέτασης() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeΕισαγωγή_Μαθητών() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeΦωτοκουίζ_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As StudentsDataSet = New StudentsDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Right_Scanning_AnswersRowChangeEventHandler(ByVal sender As Object, ByVal e As Right_Scanning_AnswersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Ασκήσεις_αντιστοίχησηςRowChangeEventHandler(ByVal sender As Object, ByVal e As Ασκήσεις_αντιστοίχησηςRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Ασκήσεις_επιλογής_του_σωστούRowChangeEventHandler(ByVal sender As Object, ByVal e As Ασκήσεις_επιλογής_του_σωστούRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Ασκήσεις_συμπλήρωσης_κενούRowChangeEventHandler(ByVal sender As Object, ByVal e As Ασκήσεις_συμπλήρωσης_κενούRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _Ασκήσεις_Σωστού_ΛάθουςRowChangeEventHandler(ByVal sender As Object, ByVal e As _Ασκήσεις_Σωστού_ΛάθουςRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Ασκήσεις_Φωτοκουίζ_1RowChangeEventHandler(ByVal sender As Object, ByVal e As Ασκήσεις_Φωτοκουίζ_1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Εισαγωγή_εξέτασηςRowChangeEventHandler(ByVal sender As Object, ByVal e As Εισαγωγή_εξέτασηςRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Εισαγωγή_ΜαθητώνRowChangeEventHandler(ByVal sender As Object, ByVal e As Εισαγωγή_ΜαθητώνRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Φωτοκουίζ_2RowChangeEventHandler(ByVal sender As Object, ByVal e As Φωτοκουίζ_2RowChangeEvent)
    
End Class
