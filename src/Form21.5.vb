Imports System
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll, TrackBar1.ValueChanged
        ' Both Scroll and ValueChanged run this handler, so code that sets Value also updates the
        ' label and sen. "#.00" shows a value of 7 as "7.00", and zero as ".00".
        Label11.Text = Format(TrackBar1.Value, "#.00")
        ' sen is read back from the label text, so a value of 7 gives sen = 7 and ".00" gives 0.
        sen = CInt(Label11.Text)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Timer1 keeps pic to pic194 filled with what lies under each bubble. The first 30 give
        ' the three digits of the student number, the next 30 those of the exercise number.
        If Marked(pic) Then frnb0 = "0" Else frnb0 = ""
        If Marked(pic1) Then frnb1 = "1" Else frnb1 = ""
        If Marked(pic2) Then frnb2 = "2" Else frnb2 = ""
        If Marked(pic3) Then frnb3 = "3" Else frnb3 = ""
        If Marked(pic4) Then frnb4 = "4" Else frnb4 = ""
        If Marked(pic5) Then frnb5 = "5" Else frnb5 = ""
        If Marked(pic6) Then frnb6 = "6" Else frnb6 = ""
        If Marked(pic7) Then frnb7 = "7" Else frnb7 = ""
        If Marked(pic8) Then frnb8 = "8" Else frnb8 = ""
        If Marked(pic9) Then frnb9 = "9" Else frnb9 = ""
        If Marked(pic10) Then senb0 = "0" Else senb0 = ""
        If Marked(pic11) Then senb1 = "1" Else senb1 = ""
        If Marked(pic12) Then senb2 = "2" Else senb2 = ""
        If Marked(pic13) Then senb3 = "3" Else senb3 = ""
        If Marked(pic14) Then senb4 = "4" Else senb4 = ""
        If Marked(pic15) Then senb5 = "5" Else senb5 = ""
        If Marked(pic16) Then senb6 = "6" Else senb6 = ""
        If Marked(pic17) Then senb7 = "7" Else senb7 = ""
        If Marked(pic18) Then senb8 = "8" Else senb8 = ""
        If Marked(pic19) Then senb9 = "9" Else senb9 = ""
        If Marked(pic20) Then trnb0 = "0" Else trnb0 = ""
        If Marked(pic21) Then trnb1 = "1" Else trnb1 = ""
        If Marked(pic22) Then trnb2 = "2" Else trnb2 = ""
        If Marked(pic23) Then trnb3 = "3" Else trnb3 = ""
        If Marked(pic24) Then trnb4 = "4" Else trnb4 = ""
        If Marked(pic25) Then trnb5 = "5" Else trnb5 = ""
        If Marked(pic26) Then trnb6 = "6" Else trnb6 = ""
        If Marked(pic27) Then trnb7 = "7" Else trnb7 = ""
        If Marked(pic28) Then trnb8 = "8" Else trnb8 = ""
        If Marked(pic29) Then trnb9 = "9" Else trnb9 = ""
        If Marked(pic30) Then frnb0A = "0" Else frnb0A = ""
        If Marked(pic31) Then frnb1A = "1" Else frnb1A = ""
        If Marked(pic32) Then frnb2A = "2" Else frnb2A = ""
        If Marked(pic33) Then frnb3A = "3" Else frnb3A = ""
        If Marked(pic34) Then frnb4A = "4" Else frnb4A = ""
        If Marked(pic35) Then frnb5A = "5" Else frnb5A = ""
        If Marked(pic36) Then frnb6A = "6" Else frnb6A = ""
        If Marked(pic37) Then frnb7A = "7" Else frnb7A = ""
        If Marked(pic38) Then frnb8A = "8" Else frnb8A = ""
        If Marked(pic39) Then frnb9A = "9" Else frnb9A = ""
        If Marked(pic40) Then senb0A = "0" Else senb0A = ""
        If Marked(pic41) Then senb1A = "1" Else senb1A = ""
        If Marked(pic42) Then senb2A = "2" Else senb2A = ""
        If Marked(pic43) Then senb3A = "3" Else senb3A = ""
        If Marked(pic44) Then senb4A = "4" Else senb4A = ""
        If Marked(pic45) Then senb5A = "5" Else senb5A = ""
        If Marked(pic46) Then senb6A = "6" Else senb6A = ""
        If Marked(pic47) Then senb7A = "7" Else senb7A = ""
        If Marked(pic48) Then senb8A = "8" Else senb8A = ""
        If Marked(pic49) Then senb9A = "9" Else senb9A = ""
        If Marked(pic50) Then trnb0A = "0" Else trnb0A = ""
        If Marked(pic51) Then trnb1A = "1" Else trnb1A = ""
        If Marked(pic52) Then trnb2A = "2" Else trnb2A = ""
        If Marked(pic53) Then trnb3A = "3" Else trnb3A = ""
        If Marked(pic54) Then trnb4A = "4" Else trnb4A = ""
        If Marked(pic55) Then trnb5A = "5" Else trnb5A = ""
        If Marked(pic56) Then trnb6A = "6" Else trnb6A = ""
        If Marked(pic57) Then trnb7A = "7" Else trnb7A = ""
        If Marked(pic58) Then trnb8A = "8" Else trnb8A = ""
        If Marked(pic59) Then trnb9A = "9" Else trnb9A = ""
        sumfrnb = frnb0 & frnb1 & frnb2 & frnb3 & frnb4 & frnb5 & frnb6 & frnb7 & frnb8 & frnb9
        sumsenb = senb0 & senb1 & senb2 & senb3 & senb4 & senb5 & senb6 & senb7 & senb8 & senb9
        sumtrnb = trnb0 & trnb1 & trnb2 & trnb3 & trnb4 & trnb5 & trnb6 & trnb7 & trnb8 & trnb9
        sumfrnbA = frnb0A & frnb1A & frnb2A & frnb3A & frnb4A & frnb5A & frnb6A & frnb7A & frnb8A & frnb9A
        sumsenbA = senb0A & senb1A & senb2A & senb3A & senb4A & senb5A & senb6A & senb7A & senb8A & senb9A
        sumtrnbA = trnb0A & trnb1A & trnb2A & trnb3A & trnb4A & trnb5A & trnb6A & trnb7A & trnb8A & trnb9A
        stunb = sumfrnb & sumsenb & sumtrnb
        exenb = sumfrnbA & sumsenbA & sumtrnbA

        ' The answer bubbles, in the order the form lays them out.
        col60 = Marked(pic60)
        col61 = Marked(pic61)
        col62 = Marked(pic62)
        col63 = Marked(pic63)
        col64 = Marked(pic64)
        col65 = Marked(pic65)
        col66 = Marked(pic66)
        col67 = Marked(pic67)
        col68 = Marked(pic68)
        col69 = Marked(pic69)
        col70 = Marked(pic70)
        col71 = Marked(pic71)
        col72 = Marked(pic72)
        col73 = Marked(pic73)
        col74 = Marked(pic74)
        col75 = Marked(pic75)
        col76 = Marked(pic76)
        col77 = Marked(pic77)
        col78 = Marked(pic78)
        col79 = Marked(pic79)
        col80 = Marked(pic80)
        col81 = Marked(pic81)
        col82 = Marked(pic82)
        col83 = Marked(pic83)
        col84 = Marked(pic84)
        col85 = Marked(pic85)
        col86 = Marked(pic86)
        col87 = Marked(pic87)
        col88 = Marked(pic88)
        col89 = Marked(pic89)
        col90 = Marked(pic90)
        col91 = Marked(pic91)
        col92 = Marked(pic92)
        col93 = Marked(pic93)
        col94 = Marked(pic94)
        col95 = Marked(pic95)
        col96 = Marked(pic96)
        col97 = Marked(pic97)
        col98 = Marked(pic98)
        col99 = Marked(pic99)
        col100 = Marked(pic100)
        col101 = Marked(pic101)
        col102 = Marked(pic102)
        col103 = Marked(pic103)
        col104 = Marked(pic104)
        col105 = Marked(pic105)
        col106 = Marked(pic106)
        col107 = Marked(pic107)
        col108 = Marked(pic108)
        col109 = Marked(pic109)
        col110 = Marked(pic110)
        col111 = Marked(pic111)
        col112 = Marked(pic112)
        col113 = Marked(pic113)
        col114 = Marked(pic114)
        col115 = Marked(pic115)
        col116 = Marked(pic116)
        col117 = Marked(pic117)
        col118 = Marked(pic118)
        col119 = Marked(pic119)
        col120 = Marked(pic120)
        col121 = Marked(pic121)
        col122 = Marked(pic122)
        col123 = Marked(pic123)
        col124 = Marked(pic124)
        col125 = Marked(pic125)
        col126 = Marked(pic126)
        col127 = Marked(pic127)
        col128 = Marked(pic128)
        col129 = Marked(pic129)
        col130 = Marked(pic130)
        col131 = Marked(pic131)
        col132 = Marked(pic132)
        col133 = Marked(pic133)
        col134 = Marked(pic134)
        col135 = Marked(pic135)
        col136 = Marked(pic136)
        col137 = Marked(pic137)
        col138 = Marked(pic138)
        col139 = Marked(pic139)
        col140 = Marked(pic140)
        col141 = Marked(pic141)
        col142 = Marked(pic142)
        col143 = Marked(pic143)
        col144 = Marked(pic144)
        col145 = Marked(pic145)
        col146 = Marked(pic146)
        col147 = Marked(pic147)
        col148 = Marked(pic148)
        col149 = Marked(pic149)
        col150 = Marked(pic150)
        col151 = Marked(pic151)
        col152 = Marked(pic152)
        col153 = Marked(pic153)
        col154 = Marked(pic154)
        col155 = Marked(pic155)
        col156 = Marked(pic156)
        col157 = Marked(pic157)
        col158 = Marked(pic158)
        col159 = Marked(pic159)
        col160 = Marked(pic160)
        col161 = Marked(pic161)
        col162 = Marked(pic162)
        col163 = Marked(pic163)
        col164 = Marked(pic164)
        col165 = Marked(pic165)
        col166 = Marked(pic166)
        col167 = Marked(pic167)
        col168 = Marked(pic168)
        col169 = Marked(pic169)
        col170 = Marked(pic170)
        col171 = Marked(pic171)
        col172 = Marked(pic172)
        col173 = Marked(pic173)
        col174 = Marked(pic174)
        col175 = Marked(pic175)
        col176 = Marked(pic176)
        col177 = Marked(pic177)
        col178 = Marked(pic178)
        col179 = Marked(pic179)
        col180 = Marked(pic180)
        col181 = Marked(pic181)
        col182 = Marked(pic182)
        col183 = Marked(pic183)
        col184 = Marked(pic184)
        col185 = Marked(pic185)
        col186 = Marked(pic186)
        col187 = Marked(pic187)
        col188 = Marked(pic188)
        col189 = Marked(pic189)
        col190 = Marked(pic190)
        col191 = Marked(pic191)
        col192 = Marked(pic192)
        col193 = Marked(pic193)
        col194 = Marked(pic194)

        Param1ToolStripTextBox.Text = stunb
        FillByIDToolStripButton.PerformClick()
        Param1ToolStripTextBox1.Text = exenb
        FillByIDEXERToolStripButton.PerformClick()
        If Me.Εισαγωγή_ΜαθητώνBindingSource.Count = 0 Or Me.Right_Scanning_AnswersBindingSource.Count = 0 Then
            MsgBox("Student or exercise not found!")
            Exit Sub
        End If

        ' A question scores 20 when its marked bubbles are exactly its right answers.
        If col60 = Ticked(RBA1CheckBox) And col61 = Ticked(RBA2CheckBox) And col62 = Ticked(RBA3CheckBox) And col63 = Ticked(RBA4CheckBox) And col64 = Ticked(RBA5CheckBox) Then pq1a = 20 Else pq1a = 0
        If col65 = Ticked(RBB1CheckBox) And col66 = Ticked(RBB2CheckBox) And col67 = Ticked(RBB3CheckBox) And col68 = Ticked(RBB4CheckBox) And col69 = Ticked(RBB5CheckBox) Then pq1b = 20 Else pq1b = 0
        If col70 = Ticked(RBC1CheckBox) And col71 = Ticked(RBC2CheckBox) And col72 = Ticked(RBC3CheckBox) And col73 = Ticked(RBC4CheckBox) And col74 = Ticked(RBC5CheckBox) Then pq1c = 20 Else pq1c = 0
        If col75 = Ticked(RBD1CheckBox) And col76 = Ticked(RBD2CheckBox) And col77 = Ticked(RBD3CheckBox) And col78 = Ticked(RBD4CheckBox) And col79 = Ticked(RBD5CheckBox) Then pq1d = 20 Else pq1d = 0
        If col80 = Ticked(RBE1CheckBox) And col81 = Ticked(RBE2CheckBox) And col82 = Ticked(RBE3CheckBox) And col83 = Ticked(RBE4CheckBox) And col84 = Ticked(RBE5CheckBox) Then pq1e = 20 Else pq1e = 0
        sumpq1 = pq1a + pq1b + pq1c + pq1d + pq1e
        If col85 = Ticked(PQ2A1CheckBox) And col86 = Ticked(PQ2A2CheckBox) And col87 = Ticked(PQ2A3CheckBox) And col88 = Ticked(PQ2A4CheckBox) And col89 = Ticked(PQ2A5CheckBox) Then pq2a = 20 Else pq2a = 0
        If col90 = Ticked(PQ2B1CheckBox) And col91 = Ticked(PQ2B2CheckBox) And col92 = Ticked(PQ2B3CheckBox) And col93 = Ticked(PQ2B4CheckBox) And col94 = Ticked(PQ2B5CheckBox) Then pq2b = 20 Else pq2b = 0
        If col95 = Ticked(PQ2C1CheckBox) And col96 = Ticked(PQ2C2CheckBox) And col97 = Ticked(PQ2C3CheckBox) And col98 = Ticked(PQ2C4CheckBox) And col99 = Ticked(PQ2C5CheckBox) Then pq2c = 20 Else pq2c = 0
        If col100 = Ticked(PQ2D1CheckBox) And col101 = Ticked(PQ2D2CheckBox) And col102 = Ticked(PQ2D3CheckBox) And col103 = Ticked(PQ2D4CheckBox) And col104 = Ticked(PQ2D5CheckBox) Then pq2d = 20 Else pq2d = 0
        If col105 = Ticked(PQ2E1CheckBox) And col106 = Ticked(PQ2E2CheckBox) And col107 = Ticked(PQ2E3CheckBox) And col108 = Ticked(PQ2E4CheckBox) And col109 = Ticked(PQ2E5CheckBox) Then pq2e = 20 Else pq2e = 0
        sumpq2 = pq2a + pq2b + pq2c + pq2d + pq2e
        If col110 = Ticked(MATCA1CheckBox) And col111 = Ticked(MATCA2CheckBox) And col112 = Ticked(MATCA3CheckBox) And col113 = Ticked(MATCA4CheckBox) And col114 = Ticked(MATCA5CheckBox) Then matca = 20 Else matca = 0
        If col115 = Ticked(MATCB1CheckBox) And col116 = Ticked(MATCB2CheckBox) And col117 = Ticked(MATCB3CheckBox) And col118 = Ticked(MATCB4CheckBox) And col119 = Ticked(MATCB5CheckBox) Then matcb = 20 Else matcb = 0
        If col120 = Ticked(MATCC1CheckBox) And col121 = Ticked(MATCC2CheckBox) And col122 = Ticked(MATCC3CheckBox) And col123 = Ticked(MATCC4CheckBox) And col124 = Ticked(MATCC5CheckBox) Then matcc = 20 Else matcc = 0
        If col125 = Ticked(MATCD1CheckBox) And col126 = Ticked(MATCD2CheckBox) And col127 = Ticked(MATCD3CheckBox) And col128 = Ticked(MATCD4CheckBox) And col129 = Ticked(MATCD5CheckBox) Then matcd = 20 Else matcd = 0
        If col130 = Ticked(MATCE1CheckBox) And col131 = Ticked(MATCE2CheckBox) And col132 = Ticked(MATCE3CheckBox) And col133 = Ticked(MATCE4CheckBox) And col134 = Ticked(MATCE5CheckBox) Then matce = 20 Else matce = 0
        summatc = matca + matcb + matcc + matcd + matce
        If col135 = Ticked(MC1ACheckBox) And col136 = Ticked(MC1BCheckBox) And col137 = Ticked(MC1CCheckBox) And col138 = Ticked(MC1DCheckBox) And col139 = Ticked(MC1ECheckBox) Then mult1 = 20 Else mult1 = 0
        If col140 = Ticked(MC2ACheckBox) And col141 = Ticked(MC2BCheckBox) And col142 = Ticked(MC2CCheckBox) And col143 = Ticked(MC2DCheckBox) And col144 = Ticked(MC2ECheckBox) Then mult2 = 20 Else mult2 = 0
        If col145 = Ticked(MC3ACheckBox) And col146 = Ticked(MC3BCheckBox) And col147 = Ticked(MC3CCheckBox) And col148 = Ticked(MC3DCheckBox) And col149 = Ticked(MC3ECheckBox) Then mult3 = 20 Else mult3 = 0
        If col150 = Ticked(MC4ACheckBox) And col151 = Ticked(MC4BCheckBox) And col152 = Ticked(MC4CCheckBox) And col153 = Ticked(MC4DCheckBox) And col154 = Ticked(MC4ECheckBox) Then mult4 = 20 Else mult4 = 0
        If col155 = Ticked(MC5ACheckBox) And col156 = Ticked(MC5BCheckBox) And col157 = Ticked(MC5CCheckBox) And col158 = Ticked(MC5DCheckBox) And col159 = Ticked(MC5ECheckBox) Then mult5 = 20 Else mult5 = 0
        summult = mult1 + mult2 + mult3 + mult4 + mult5
        If col160 = Ticked(FW1ACheckBox) And col161 = Ticked(FW1BCheckBox) And col162 = Ticked(FW1CCheckBox) And col163 = Ticked(FW1DCheckBox) And col164 = Ticked(FW1ECheckBox) Then fil1 = 20 Else fil1 = 0
        If col165 = Ticked(FW2ACheckBox) And col166 = Ticked(FW2BCheckBox) And col167 = Ticked(FW2CCheckBox) And col168 = Ticked(FW2DCheckBox) And col169 = Ticked(FW2ECheckBox) Then fil2 = 20 Else fil2 = 0
        If col170 = Ticked(FW3ACheckBox) And col171 = Ticked(FW3BCheckBox) And col172 = Ticked(FW3CCheckBox) And col173 = Ticked(FW3DCheckBox) And col174 = Ticked(FW3ECheckBox) Then fil3 = 20 Else fil3 = 0
        If col175 = Ticked(FW4ACheckBox) And col176 = Ticked(FW4BCheckBox) And col177 = Ticked(FW4CCheckBox) And col178 = Ticked(FW4DCheckBox) And col179 = Ticked(FW4ECheckBox) Then fil4 = 20 Else fil4 = 0
        If col180 = Ticked(FW5ACheckBox) And col181 = Ticked(FW5BCheckBox) And col182 = Ticked(FW5CCheckBox) And col183 = Ticked(FW5DCheckBox) And col184 = Ticked(FW5ECheckBox) Then fil5 = 20 Else fil5 = 0
        sumfil = fil1 + fil2 + fil3 + fil4 + fil5
        If col185 = Ticked(TF1TCheckBox) And col186 = Ticked(TF1FCheckBox) Then trf1 = 20 Else trf1 = 0
        If col187 = Ticked(TF2TCheckBox) And col188 = Ticked(TF2FCheckBox) Then trf2 = 20 Else trf2 = 0
        If col189 = Ticked(TF3TCheckBox) And col190 = Ticked(TF3FCheckBox) Then trf3 = 20 Else trf3 = 0
        If col191 = Ticked(TF4TCheckBox) And col192 = Ticked(TF4FCheckBox) Then trf4 = 20 Else trf4 = 0
        If col193 = Ticked(TF5TCheckBox) And col194 = Ticked(TF5FCheckBox) Then trf5 = 20 Else trf5 = 0
        sumtrf = trf1 + trf2 + trf3 + trf4 + trf5

        ' A kind belongs to the test when any of its right answers is ticked.
        If Ticked(RBA1CheckBox) Or Ticked(RBA2CheckBox) Or Ticked(RBA3CheckBox) Or Ticked(RBA4CheckBox) Or Ticked(RBA5CheckBox) Or _
           Ticked(RBB1CheckBox) Or Ticked(RBB2CheckBox) Or Ticked(RBB3CheckBox) Or Ticked(RBB4CheckBox) Or Ticked(RBB5CheckBox) Or _
           Ticked(RBC1CheckBox) Or Ticked(RBC2CheckBox) Or Ticked(RBC3CheckBox) Or Ticked(RBC4CheckBox) Or Ticked(RBC5CheckBox) Or _
           Ticked(RBD1CheckBox) Or Ticked(RBD2CheckBox) Or Ticked(RBD3CheckBox) Or Ticked(RBD4CheckBox) Or Ticked(RBD5CheckBox) Or _
           Ticked(RBE1CheckBox) Or Ticked(RBE2CheckBox) Or Ticked(RBE3CheckBox) Or Ticked(RBE4CheckBox) Or Ticked(RBE5CheckBox) Then numex1 = 1 Else numex1 = 0
        If Ticked(PQ2A1CheckBox) Or Ticked(PQ2A2CheckBox) Or Ticked(PQ2A3CheckBox) Or Ticked(PQ2A4CheckBox) Or Ticked(PQ2A5CheckBox) Or _
           Ticked(PQ2B1CheckBox) Or Ticked(PQ2B2CheckBox) Or Ticked(PQ2B3CheckBox) Or Ticked(PQ2B4CheckBox) Or Ticked(PQ2B5CheckBox) Or _
           Ticked(PQ2C1CheckBox) Or Ticked(PQ2C2CheckBox) Or Ticked(PQ2C3CheckBox) Or Ticked(PQ2C4CheckBox) Or Ticked(PQ2C5CheckBox) Or _
           Ticked(PQ2D1CheckBox) Or Ticked(PQ2D2CheckBox) Or Ticked(PQ2D3CheckBox) Or Ticked(PQ2D4CheckBox) Or Ticked(PQ2D5CheckBox) Or _
           Ticked(PQ2E1CheckBox) Or Ticked(PQ2E2CheckBox) Or Ticked(PQ2E3CheckBox) Or Ticked(PQ2E4CheckBox) Or Ticked(PQ2E5CheckBox) Then numex2 = 1 Else numex2 = 0
        If Ticked(MATCA1CheckBox) Or Ticked(MATCA2CheckBox) Or Ticked(MATCA3CheckBox) Or Ticked(MATCA4CheckBox) Or Ticked(MATCA5CheckBox) Or _
           Ticked(MATCB1CheckBox) Or Ticked(MATCB2CheckBox) Or Ticked(MATCB3CheckBox) Or Ticked(MATCB4CheckBox) Or Ticked(MATCB5CheckBox) Or _
           Ticked(MATCC1CheckBox) Or Ticked(MATCC2CheckBox) Or Ticked(MATCC3CheckBox) Or Ticked(MATCC4CheckBox) Or Ticked(MATCC5CheckBox) Or _
           Ticked(MATCD1CheckBox) Or Ticked(MATCD2CheckBox) Or Ticked(MATCD3CheckBox) Or Ticked(MATCD4CheckBox) Or Ticked(MATCD5CheckBox) Or _
           Ticked(MATCE1CheckBox) Or Ticked(MATCE2CheckBox) Or Ticked(MATCE3CheckBox) Or Ticked(MATCE4CheckBox) Or Ticked(MATCE5CheckBox) Then numex3 = 1 Else numex3 = 0
        If Ticked(MC1ACheckBox) Or Ticked(MC1BCheckBox) Or Ticked(MC1CCheckBox) Or Ticked(MC1DCheckBox) Or Ticked(MC1ECheckBox) Or _
           Ticked(MC2ACheckBox) Or Ticked(MC2BCheckBox) Or Ticked(MC2CCheckBox) Or Ticked(MC2DCheckBox) Or Ticked(MC2ECheckBox) Or _
           Ticked(MC3ACheckBox) Or Ticked(MC3BCheckBox) Or Ticked(MC3CCheckBox) Or Ticked(MC3DCheckBox) Or Ticked(MC3ECheckBox) Or _
           Ticked(MC4ACheckBox) Or Ticked(MC4BCheckBox) Or Ticked(MC4CCheckBox) Or Ticked(MC4DCheckBox) Or Ticked(MC4ECheckBox) Or _
           Ticked(MC5ACheckBox) Or Ticked(MC5BCheckBox) Or Ticked(MC5CCheckBox) Or Ticked(MC5DCheckBox) Or Ticked(MC5ECheckBox) Then numex4 = 1 Else numex4 = 0
        If Ticked(FW1ACheckBox) Or Ticked(FW1BCheckBox) Or Ticked(FW1CCheckBox) Or Ticked(FW1DCheckBox) Or Ticked(FW1ECheckBox) Or _
           Ticked(FW2ACheckBox) Or Ticked(FW2BCheckBox) Or Ticked(FW2CCheckBox) Or Ticked(FW2DCheckBox) Or Ticked(FW2ECheckBox) Or _
           Ticked(FW3ACheckBox) Or Ticked(FW3BCheckBox) Or Ticked(FW3CCheckBox) Or Ticked(FW3DCheckBox) Or Ticked(FW3ECheckBox) Or _
           Ticked(FW4ACheckBox) Or Ticked(FW4BCheckBox) Or Ticked(FW4CCheckBox) Or Ticked(FW4DCheckBox) Or Ticked(FW4ECheckBox) Or _
           Ticked(FW5ACheckBox) Or Ticked(FW5BCheckBox) Or Ticked(FW5CCheckBox) Or Ticked(FW5DCheckBox) Or Ticked(FW5ECheckBox) Then numex5 = 1 Else numex5 = 0
        If Ticked(TF1TCheckBox) Or Ticked(TF1FCheckBox) Or _
           Ticked(TF2TCheckBox) Or Ticked(TF2FCheckBox) Or _
           Ticked(TF3TCheckBox) Or Ticked(TF3FCheckBox) Or _
           Ticked(TF4TCheckBox) Or Ticked(TF4FCheckBox) Or _
           Ticked(TF5TCheckBox) Or Ticked(TF5FCheckBox) Then numex6 = 1 Else numex6 = 0
        totnumex = numex1 + numex2 + numex3 + numex4 + numex5 + numex6
        totsum = (sumpq1 * numex1 + sumpq2 * numex2 + summatc * numex3 + summult * numex4 + sumfil * numex5 + sumtrf * numex6) / totnumex
        totsum20 = totsum * 20 / 100

        ' The new exam row, a child of the student found, takes the scores of the kinds the test
        ' holds; the bound labels show them.
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Dim exam As DataRowView = CType(Me.Εισαγωγή_εξέτασηςBindingSource.Current, DataRowView)
        exam("Ημερομηνία") = ΗμερομηνίαDateTimePicker.Value
        exam("Επώνυμο") = ΕπώνυμοLabel1.Text
        exam("Όνομα") = ΌνομαLabel1.Text
        exam("Ενότητα") = Course_PQ1Label1.Text
        exam("Ομάδα") = Capter_PQ1Label1.Text
        If numex1 = 1 Then exam("Φωτοκουίζ 1") = sumpq1
        If numex2 = 1 Then exam("Φωτοκουίζ 2") = sumpq2
        If numex3 = 1 Then exam("Αντιστοίχηση") = summatc
        If numex4 = 1 Then exam("Επιλογή σωστού") = summult
        If numex5 = 1 Then exam("Συμπλήρωση κενού") = sumfil
        If numex6 = 1 Then exam("Σωστό-Λάθος") = sumtrf
        exam("Total Score %") = totsum
        exam("Total Score 20") = totsum20
        Εισαγωγή_εξέτασηςBindingNavigatorSaveItem_Click(sender, e)
        Button3.Enabled = True
    End Sub

    ' A bubble counts as marked when more than half of its pixels are darker than sen.
    Private Function Marked(ByVal bmp As Bitmap) As Boolean
        Dim dark As Integer = 0
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                Dim c As Color = bmp.GetPixel(x, y)
                If (CInt(c.R) + c.G + c.B) / 3 < sen Then dark = dark + 1
            Next
        Next
        Return dark * 2 > bmp.Width * bmp.Height
    End Function

    Private Function Ticked(ByVal box As CheckBox) As Boolean
        Return box.CheckState = CheckState.Checked
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form20.Show()
        Me.Close()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The bitmap is the size of the working area, which leaves out the taskbar of the monitor
        ' holding this form.
        Dim area As Rectangle = Screen.FromHandle(Me.Handle).WorkingArea
        Using bmp As New Bitmap(area.Width, area.Height)
            Using graph As Graphics = Graphics.FromImage(bmp)
                graph.CopyFromScreen(New Point(0, 0), New Point(0, 0), area.Size)
            End Using
            Using sfd As New SaveFileDialog With {.FileName = ΕπώνυμοLabel1.Text + " " + ΌνομαLabel1.Text,
                                                  .Filter = "PNG Image|*.png",
                                                  .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop}
                ' If the dialog is cancelled, nothing is written and the Using block still
                ' disposes the bitmap.
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    bmp.Save(sfd.FileName, System.Drawing.Imaging.ImageFormat.Png)
                End If
            End Using
        End Using
    End Sub

    Private Sub FillByIDToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByIDToolStripButton.Click
        Try
            ' CInt runs before FillByID, so empty or non-numeric text throws before the query and
            ' only shows the message.
            Me.Εισαγωγή_ΜαθητώνTableAdapter.FillByID(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών, CInt(Me.Param1ToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Εισαγωγή_εξέτασηςBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

    End Sub

    Private Sub Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the pending edit of the current row first. Without them,
        ' UpdateAll would miss that edit.
        Me.Validate()
        Me.Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

    End Sub

    Private Sub FillByIDEXERToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByIDEXERToolStripButton.Click
        Try
            Me.Right_Scanning_AnswersTableAdapter.FillByIDEXER(Me._MyDatabase_2DataSet.Right_Scanning_Answers, CInt(Me.Param1ToolStripTextBox1.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
