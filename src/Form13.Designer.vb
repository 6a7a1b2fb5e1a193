<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΕνότηταTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ΟμάδαTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_1αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_1βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_1γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_1δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_2αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_3αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_4αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Απάντηση_1εTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2εTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3εTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4εTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_5αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_5αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_5βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_5β_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_5γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_5γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_5δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_5δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_5εTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_5εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_1Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1αLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_1αLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1βLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_1βLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1γLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_1γLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1δLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_1δLabel As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2αLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_2αLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2βLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_2βLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2γLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_2γLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2δLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_2δLabel As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3αLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_3αLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3βLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_3βLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3γLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_3γLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3δLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_3δLabel As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_4αLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4βLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_4βLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4γLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_4γLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4δLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_4δLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1εLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_1εLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2εLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_2εLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3εLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_3εLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4εLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_4εLabel As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_5Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5αLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_5αLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5βLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_5β_Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5γLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_5γLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5δLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_5δLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5εLabel As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_5εLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4αLabel As System.Windows.Forms.Label
End Class
