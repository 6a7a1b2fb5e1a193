Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Right_Scanning_AnswersDataTable
        Inherits Global.System.Data.TypedTableBase(Of Right_Scanning_AnswersRow)
        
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
            Dim rowRight_Scanning_AnswersRow As Right_Scanning_AnswersRow = CType(Me.NewRow,Right_Scanning_AnswersRow)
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
