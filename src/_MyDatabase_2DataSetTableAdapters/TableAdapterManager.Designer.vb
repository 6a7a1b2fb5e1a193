Option Strict Off
Option Explicit On

Namespace _MyDatabase_2DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _εισαγωγή_εξέτασηςTableAdapter As Εισαγωγή_εξέτασηςTableAdapter
        
        Private _ασκήσεις_επιλογής_του_σωστούTableAdapter As Ασκήσεις_επιλογής_του_σωστούTableAdapter
        
        Private _ασκήσεις_Σωστού_ΛάθουςTableAdapter As Ασκήσεις_Σωστού_ΛάθουςTableAdapter
        
        Private _εισαγωγή_ΜαθητώνTableAdapter As Εισαγωγή_ΜαθητώνTableAdapter
        
        Private _ασκήσεις_συμπλήρωσης_κενούTableAdapter As Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        
        Private _ασκήσεις_Φωτοκουίζ_1TableAdapter As Ασκήσεις_Φωτοκουίζ_1TableAdapter
        
        Private _φωτοκουίζ_2TableAdapter As Φωτοκουίζ_2TableAdapter
        
        Private _right_Scanning_AnswersTableAdapter As Right_Scanning_AnswersTableAdapter
        
        Private _ασκήσεις_αντιστοίχησηςTableAdapter As Ασκήσεις_αντιστοίχησηςTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Εισαγωγή_εξέτασηςTableAdapter() As Εισαγωγή_εξέτασηςTableAdapter
            Get
                Return Me._εισαγωγή_εξέτασηςTableAdapter
            End Get
            Set
                Me._εισαγωγή_εξέτασηςTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Ασκήσεις_επιλογής_του_σωστούTableAdapter() As Ασκήσεις_επιλογής_του_σωστούTableAdapter
            Get
                Return Me._ασκήσεις_επιλογής_του_σωστούTableAdapter
            End Get
            Set
                Me._ασκήσεις_επιλογής_του_σωστούTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Ασκήσεις_Σωστού_ΛάθουςTableAdapter() As Ασκήσεις_Σωστού_ΛάθουςTableAdapter
            Get
                Return Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter
            End Get
            Set
                Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Εισαγωγή_ΜαθητώνTableAdapter() As Εισαγωγή_ΜαθητώνTableAdapter
            Get
                Return Me._εισαγωγή_ΜαθητώνTableAdapter
            End Get
            Set
                Me._εισαγωγή_ΜαθητώνTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Ασκήσεις_συμπλήρωσης_κενούTableAdapter() As Ασκήσεις_συμπλήρωσης_κενούTableAdapter
            Get
                Return Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter
            End Get
            Set
                Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Ασκήσεις_Φωτοκουίζ_1TableAdapter() As Ασκήσεις_Φωτοκουίζ_1TableAdapter
            Get
                Return Me._ασκήσεις_Φωτοκουίζ_1TableAdapter
            End Get
            Set
                Me._ασκήσεις_Φωτοκουίζ_1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Φωτοκουίζ_2TableAdapter() As Φωτοκουίζ_2TableAdapter
            Get
                Return Me._φωτοκουίζ_2TableAdapter
            End Get
            Set
                Me._φωτοκουίζ_2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Right_Scanning_AnswersTableAdapter() As Right_Scanning_AnswersTableAdapter
            Get
                Return Me._right_Scanning_AnswersTableAdapter
            End Get
            Set
                Me._right_Scanning_AnswersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Ασκήσεις_αντιστοίχησηςTableAdapter() As Ασκήσεις_αντιστοίχησηςTableAdapter
            Get
                Return Me._ασκήσεις_αντιστοίχησηςTableAdapter
            End Get
            Set
                Me._ασκήσεις_αντιστοίχησηςTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._εισαγωγή_εξέτασηςTableAdapter.Connection) Is Nothing)) Then
                    Return Me._εισαγωγή_εξέτασηςTableAdapter.Connection
                End If
                If ((Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Connection
                End If
                If ((Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Connection
                End If
                If ((Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._εισαγωγή_ΜαθητώνTableAdapter.Connection) Is Nothing)) Then
                    Return Me._εισαγωγή_ΜαθητώνTableAdapter.Connection
                End If
                If ((Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Connection
                End If
                If ((Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Connection
                End If
                If ((Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._φωτοκουίζ_2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._φωτοκουίζ_2TableAdapter.Connection
                End If
                If ((Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._right_Scanning_AnswersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._right_Scanning_AnswersTableAdapter.Connection
                End If
                If ((Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ασκήσεις_αντιστοίχησηςTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As _MyDatabase_2DataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Εισαγωγή_Μαθητών.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._εισαγωγή_ΜαθητώνTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Εισαγωγή_εξέτασης.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._εισαγωγή_εξέτασηςTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_επιλογής_του_σωστού.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet._Ασκήσεις_Σωστού_Λάθους.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_συμπλήρωσης_κενού.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_Φωτοκουίζ_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Φωτοκουίζ_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._φωτοκουίζ_2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Right_Scanning_Answers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._right_Scanning_AnswersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_αντιστοίχησης.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ασκήσεις_αντιστοίχησηςTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As _MyDatabase_2DataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Εισαγωγή_Μαθητών.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._εισαγωγή_ΜαθητώνTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Εισαγωγή_εξέτασης.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._εισαγωγή_εξέτασηςTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_επιλογής_του_σωστού.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet._Ασκήσεις_Σωστού_Λάθους.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_συμπλήρωσης_κενού.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_Φωτοκουίζ_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Φωτοκουίζ_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._φωτοκουίζ_2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Right_Scanning_Answers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._right_Scanning_AnswersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_αντιστοίχησης.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ασκήσεις_αντιστοίχησηςTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As _MyDatabase_2DataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_αντιστοίχησης.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ασκήσεις_αντιστοίχησηςTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Right_Scanning_Answers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._right_Scanning_AnswersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Φωτοκουίζ_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._φωτοκουίζ_2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_Φωτοκουίζ_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_συμπλήρωσης_κενού.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet._Ασκήσεις_Σωστού_Λάθους.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Ασκήσεις_επιλογής_του_σωστού.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Εισαγωγή_εξέτασης.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._εισαγωγή_εξέτασηςTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Εισαγωγή_Μαθητών.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._εισαγωγή_ΜαθητώνTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As _MyDatabase_2DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._εισαγωγή_εξέτασηςTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._εισαγωγή_ΜαθητώνTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._φωτοκουίζ_2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._right_Scanning_AnswersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ασκήσεις_αντιστοίχησηςTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._εισαγωγή_εξέτασηςTableAdapter, Me._εισαγωγή_εξέτασηςTableAdapter.Connection)
                    Me._εισαγωγή_εξέτασηςTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._εισαγωγή_εξέτασηςTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._εισαγωγή_εξέτασηςTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._εισαγωγή_εξέτασηςTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._εισαγωγή_εξέτασηςTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ασκήσεις_επιλογής_του_σωστούTableAdapter, Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Connection)
                    Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter, Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Connection)
                    Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._εισαγωγή_ΜαθητώνTableAdapter, Me._εισαγωγή_ΜαθητώνTableAdapter.Connection)
                    Me._εισαγωγή_ΜαθητώνTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._εισαγωγή_ΜαθητώνTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._εισαγωγή_ΜαθητώνTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._εισαγωγή_ΜαθητώνTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._εισαγωγή_ΜαθητώνTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter, Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Connection)
                    Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ασκήσεις_Φωτοκουίζ_1TableAdapter, Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Connection)
                    Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._φωτοκουίζ_2TableAdapter, Me._φωτοκουίζ_2TableAdapter.Connection)
                    Me._φωτοκουίζ_2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._φωτοκουίζ_2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._φωτοκουίζ_2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._φωτοκουίζ_2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._φωτοκουίζ_2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._right_Scanning_AnswersTableAdapter, Me._right_Scanning_AnswersTableAdapter.Connection)
                    Me._right_Scanning_AnswersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._right_Scanning_AnswersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._right_Scanning_AnswersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._right_Scanning_AnswersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._right_Scanning_AnswersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ασκήσεις_αντιστοίχησηςTableAdapter, Me._ασκήσεις_αντιστοίχησηςTableAdapter.Connection)
                    Me._ασκήσεις_αντιστοίχησηςTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_αντιστοίχησηςTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ασκήσεις_αντιστοίχησηςTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ασκήσεις_αντιστοίχησηςTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ασκήσεις_αντιστοίχησηςTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._εισαγωγή_εξέτασηςTableAdapter) Is Nothing) Then
                    Me._εισαγωγή_εξέτασηςTableAdapter.Connection = CType(revertConnections(Me._εισαγωγή_εξέτασηςTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._εισαγωγή_εξέτασηςTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ασκήσεις_επιλογής_του_σωστούTableAdapter) Is Nothing) Then
                    Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Connection = CType(revertConnections(Me._ασκήσεις_επιλογής_του_σωστούTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_επιλογής_του_σωστούTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter) Is Nothing) Then
                    Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Connection = CType(revertConnections(Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_Σωστού_ΛάθουςTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._εισαγωγή_ΜαθητώνTableAdapter) Is Nothing) Then
                    Me._εισαγωγή_ΜαθητώνTableAdapter.Connection = CType(revertConnections(Me._εισαγωγή_ΜαθητώνTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._εισαγωγή_ΜαθητώνTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter) Is Nothing) Then
                    Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Connection = CType(revertConnections(Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_συμπλήρωσης_κενούTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ασκήσεις_Φωτοκουίζ_1TableAdapter) Is Nothing) Then
                    Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Connection = CType(revertConnections(Me._ασκήσεις_Φωτοκουίζ_1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_Φωτοκουίζ_1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._φωτοκουίζ_2TableAdapter) Is Nothing) Then
                    Me._φωτοκουίζ_2TableAdapter.Connection = CType(revertConnections(Me._φωτοκουίζ_2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._φωτοκουίζ_2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._right_Scanning_AnswersTableAdapter) Is Nothing) Then
                    Me._right_Scanning_AnswersTableAdapter.Connection = CType(revertConnections(Me._right_Scanning_AnswersTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._right_Scanning_AnswersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ασκήσεις_αντιστοίχησηςTableAdapter) Is Nothing) Then
                    Me._ασκήσεις_αντιστοίχησηςTableAdapter.Connection = CType(revertConnections(Me._ασκήσεις_αντιστοίχησηςTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ασκήσεις_αντιστοίχησηςTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
