Imports System
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marked compares each pixel's average of red, green and blue, from 0 to 255, against sen, so
    ''' this slider sets how dark a bubble must be to count as marked; a higher value lets lighter
    ''' marks count. Load runs the same two steps, so sen is set before the first scan.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll, TrackBar1.ValueChanged
        ' Both Scroll and ValueChanged run this handler, so code that sets Value also updates the
        ' label and sen. "#.00" shows a value of 7 as "7.00", and zero as ".00".
        Label11.Text = Format(TrackBar1.Value, "#.00")
        ' sen is read back from the label text, so a value of 7 gives sen = 7 and ".00" gives 0.
        sen = CInt(Label11.Text)

    End Sub
    ''' <summary>
    ''' Reads the sheet, looks up the student and exercise it names, grades the answer bubbles, adds
    ''' one exam row and saves it. The digits are read first because the lookups use them, and
    ''' grading runs only once both lookups have found rows.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Timer1 keeps pic to pic194 filled with what lies under each bubble. The first 30 give
        ' the three digits of the student number, the next 30 those of the exercise number.
        If Marked(pic) Then frnb0 = "0" Else frnb0 = ""
        ' Each digit variable holds its own digit when its bubble is marked and an empty string
        ' otherwise. Concatenating the ten variables of a group therefore keeps only the marked
        ' digits, in ascending order.
        If Marked(pic1) Then frnb1 = "1" Else frnb1 = ""
        If Marked(pic2) Then frnb2 = "2" Else frnb2 = ""
        If Marked(pic3) Then frnb3 = "3" Else frnb3 = ""
        If Marked(pic4) Then frnb4 = "4" Else frnb4 = ""
        If Marked(pic5) Then frnb5 = "5" Else frnb5 = ""
        If Marked(pic6) Then frnb6 = "6" Else frnb6 = ""
        If Marked(pic7) Then frnb7 = "7" Else frnb7 = ""
        If Marked(pic8) Then frnb8 = "8" Else frnb8 = ""
        If Marked(pic9) Then frnb9 = "9" Else frnb9 = ""
        ' pic10 to pic19 give the second digit and pic20 to pic29 the third, each in the same 0 to
        ' 9 order as the first group.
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
        ' The same three groups of ten repeat for the exercise number, held in the variables whose
        ' names end in A.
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
        ' With one bubble marked per group, each sum is one digit: marking pic3, pic14 and pic27
        ' gives "3", "4" and "7", and stunb becomes "347". Two marks in a group put both digits
        ' in, smallest first, so pic3 and pic5 give "35". A group with no mark adds nothing, and
        ' the number comes out shorter.
        sumfrnb = frnb0 & frnb1 & frnb2 & frnb3 & frnb4 & frnb5 & frnb6 & frnb7 & frnb8 & frnb9
        sumsenb = senb0 & senb1 & senb2 & senb3 & senb4 & senb5 & senb6 & senb7 & senb8 & senb9
        sumtrnb = trnb0 & trnb1 & trnb2 & trnb3 & trnb4 & trnb5 & trnb6 & trnb7 & trnb8 & trnb9
        sumfrnbA = frnb0A & frnb1A & frnb2A & frnb3A & frnb4A & frnb5A & frnb6A & frnb7A & frnb8A & frnb9A
        sumsenbA = senb0A & senb1A & senb2A & senb3A & senb4A & senb5A & senb6A & senb7A & senb8A & senb9A
        sumtrnbA = trnb0A & trnb1A & trnb2A & trnb3A & trnb4A & trnb5A & trnb6A & trnb7A & trnb8A & trnb9A
        ' The student and exercise numbers stay strings here; they become numbers only when the
        ' lookup handlers parse them.
        stunb = sumfrnb & sumsenb & sumtrnb
        exenb = sumfrnbA & sumsenbA & sumtrnbA
        ' The labels show the numbers as read even when the lookup below fails, so a misread sheet
        ' can be checked on screen.
        Label1.Text = stunb
        Label2.Text = exenb

        ' The answer bubbles, in the order the form lays them out.
        col60 = Marked(pic60)
        ' col60 to col84 are compared below with the RB boxes, col85 to col109 with PQ2, col110 to
        ' col134 with MATC, col135 to col159 with MC, and col160 to col184 with FW. Each kind has
        ' five questions of five bubbles, so adding or removing a bubble shifts every later group.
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
        ' The last ten bubbles form five pairs, a true bubble and a false bubble for each
        ' question.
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

        ' A number that cannot be read leaves no student or exercise of an earlier sheet behind.
        Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών.Clear()
        Me._MyDatabase_2DataSet.Right_Scanning_Answers.Clear()
        ' Setting the text and calling PerformClick runs FillByIDToolStripButton_Click, which
        ' parses the text with CInt: "347" becomes 347, and "047" becomes 47. An empty string
        ' makes CInt throw, the handler shows the message, and the cleared table stays empty.
        Param1ToolStripTextBox.Text = stunb
        FillByIDToolStripButton.PerformClick()
        Param1ToolStripTextBox1.Text = exenb
        ' The exercise lookup works the same way, with exenb and FillByIDEXER.
        FillByIDEXERToolStripButton.PerformClick()
        ' Or evaluates both counts. If either table is empty, the handler stops before any score
        ' is computed or any row is added, and Label1 and Label2 keep the numbers as read.
        If Me.Εισαγωγή_ΜαθητώνBindingSource.Count = 0 Or Me.Right_Scanning_AnswersBindingSource.Count = 0 Then
            MsgBox("Student or exercise not found!")
            Exit Sub
        End If

        ' A question scores 20 when its marked bubbles are exactly its right answers.
        If col60 = RBA1CheckBox.Checked And col61 = RBA2CheckBox.Checked And col62 = RBA3CheckBox.Checked And col63 = RBA4CheckBox.Checked And col64 = RBA5CheckBox.Checked Then pq1a = 20 Else pq1a = 0
        ' All five comparisons must hold, so a missing mark costs as much as an extra one. With
        ' the second and fourth boxes ticked, marking only the second bubble gives 0; there is no
        ' partial credit.
        If col65 = RBB1CheckBox.Checked And col66 = RBB2CheckBox.Checked And col67 = RBB3CheckBox.Checked And col68 = RBB4CheckBox.Checked And col69 = RBB5CheckBox.Checked Then pq1b = 20 Else pq1b = 0
        If col70 = RBC1CheckBox.Checked And col71 = RBC2CheckBox.Checked And col72 = RBC3CheckBox.Checked And col73 = RBC4CheckBox.Checked And col74 = RBC5CheckBox.Checked Then pq1c = 20 Else pq1c = 0
        If col75 = RBD1CheckBox.Checked And col76 = RBD2CheckBox.Checked And col77 = RBD3CheckBox.Checked And col78 = RBD4CheckBox.Checked And col79 = RBD5CheckBox.Checked Then pq1d = 20 Else pq1d = 0
        If col80 = RBE1CheckBox.Checked And col81 = RBE2CheckBox.Checked And col82 = RBE3CheckBox.Checked And col83 = RBE4CheckBox.Checked And col84 = RBE5CheckBox.Checked Then pq1e = 20 Else pq1e = 0
        ' Each kind's sum runs from 0 to 100 in steps of 20, one step per question answered right.
        sumpq1 = pq1a + pq1b + pq1c + pq1d + pq1e
        ' The same five-way test runs for every question of every kind, with bubble k of a
        ' question compared against box k.
        If col85 = PQ2A1CheckBox.Checked And col86 = PQ2A2CheckBox.Checked And col87 = PQ2A3CheckBox.Checked And col88 = PQ2A4CheckBox.Checked And col89 = PQ2A5CheckBox.Checked Then pq2a = 20 Else pq2a = 0
        If col90 = PQ2B1CheckBox.Checked And col91 = PQ2B2CheckBox.Checked And col92 = PQ2B3CheckBox.Checked And col93 = PQ2B4CheckBox.Checked And col94 = PQ2B5CheckBox.Checked Then pq2b = 20 Else pq2b = 0
        If col95 = PQ2C1CheckBox.Checked And col96 = PQ2C2CheckBox.Checked And col97 = PQ2C3CheckBox.Checked And col98 = PQ2C4CheckBox.Checked And col99 = PQ2C5CheckBox.Checked Then pq2c = 20 Else pq2c = 0
        If col100 = PQ2D1CheckBox.Checked And col101 = PQ2D2CheckBox.Checked And col102 = PQ2D3CheckBox.Checked And col103 = PQ2D4CheckBox.Checked And col104 = PQ2D5CheckBox.Checked Then pq2d = 20 Else pq2d = 0
        If col105 = PQ2E1CheckBox.Checked And col106 = PQ2E2CheckBox.Checked And col107 = PQ2E3CheckBox.Checked And col108 = PQ2E4CheckBox.Checked And col109 = PQ2E5CheckBox.Checked Then pq2e = 20 Else pq2e = 0
        sumpq2 = pq2a + pq2b + pq2c + pq2d + pq2e
        ' A question with no box ticked scores 20 when its bubbles are left blank, so a kind
        ' absent from the test sums to 100 on an empty sheet. The numex flags below keep such sums
        ' out of the total.
        If col110 = MATCA1CheckBox.Checked And col111 = MATCA2CheckBox.Checked And col112 = MATCA3CheckBox.Checked And col113 = MATCA4CheckBox.Checked And col114 = MATCA5CheckBox.Checked Then matca = 20 Else matca = 0
        If col115 = MATCB1CheckBox.Checked And col116 = MATCB2CheckBox.Checked And col117 = MATCB3CheckBox.Checked And col118 = MATCB4CheckBox.Checked And col119 = MATCB5CheckBox.Checked Then matcb = 20 Else matcb = 0
        If col120 = MATCC1CheckBox.Checked And col121 = MATCC2CheckBox.Checked And col122 = MATCC3CheckBox.Checked And col123 = MATCC4CheckBox.Checked And col124 = MATCC5CheckBox.Checked Then matcc = 20 Else matcc = 0
        If col125 = MATCD1CheckBox.Checked And col126 = MATCD2CheckBox.Checked And col127 = MATCD3CheckBox.Checked And col128 = MATCD4CheckBox.Checked And col129 = MATCD5CheckBox.Checked Then matcd = 20 Else matcd = 0
        If col130 = MATCE1CheckBox.Checked And col131 = MATCE2CheckBox.Checked And col132 = MATCE3CheckBox.Checked And col133 = MATCE4CheckBox.Checked And col134 = MATCE5CheckBox.Checked Then matce = 20 Else matce = 0
        summatc = matca + matcb + matcc + matcd + matce
        If col135 = MC1ACheckBox.Checked And col136 = MC1BCheckBox.Checked And col137 = MC1CCheckBox.Checked And col138 = MC1DCheckBox.Checked And col139 = MC1ECheckBox.Checked Then mult1 = 20 Else mult1 = 0
        If col140 = MC2ACheckBox.Checked And col141 = MC2BCheckBox.Checked And col142 = MC2CCheckBox.Checked And col143 = MC2DCheckBox.Checked And col144 = MC2ECheckBox.Checked Then mult2 = 20 Else mult2 = 0
        If col145 = MC3ACheckBox.Checked And col146 = MC3BCheckBox.Checked And col147 = MC3CCheckBox.Checked And col148 = MC3DCheckBox.Checked And col149 = MC3ECheckBox.Checked Then mult3 = 20 Else mult3 = 0
        If col150 = MC4ACheckBox.Checked And col151 = MC4BCheckBox.Checked And col152 = MC4CCheckBox.Checked And col153 = MC4DCheckBox.Checked And col154 = MC4ECheckBox.Checked Then mult4 = 20 Else mult4 = 0
        If col155 = MC5ACheckBox.Checked And col156 = MC5BCheckBox.Checked And col157 = MC5CCheckBox.Checked And col158 = MC5DCheckBox.Checked And col159 = MC5ECheckBox.Checked Then mult5 = 20 Else mult5 = 0
        summult = mult1 + mult2 + mult3 + mult4 + mult5
        If col160 = FW1ACheckBox.Checked And col161 = FW1BCheckBox.Checked And col162 = FW1CCheckBox.Checked And col163 = FW1DCheckBox.Checked And col164 = FW1ECheckBox.Checked Then fil1 = 20 Else fil1 = 0
        If col165 = FW2ACheckBox.Checked And col166 = FW2BCheckBox.Checked And col167 = FW2CCheckBox.Checked And col168 = FW2DCheckBox.Checked And col169 = FW2ECheckBox.Checked Then fil2 = 20 Else fil2 = 0
        If col170 = FW3ACheckBox.Checked And col171 = FW3BCheckBox.Checked And col172 = FW3CCheckBox.Checked And col173 = FW3DCheckBox.Checked And col174 = FW3ECheckBox.Checked Then fil3 = 20 Else fil3 = 0
        If col175 = FW4ACheckBox.Checked And col176 = FW4BCheckBox.Checked And col177 = FW4CCheckBox.Checked And col178 = FW4DCheckBox.Checked And col179 = FW4ECheckBox.Checked Then fil4 = 20 Else fil4 = 0
        If col180 = FW5ACheckBox.Checked And col181 = FW5BCheckBox.Checked And col182 = FW5CCheckBox.Checked And col183 = FW5DCheckBox.Checked And col184 = FW5ECheckBox.Checked Then fil5 = 20 Else fil5 = 0
        sumfil = fil1 + fil2 + fil3 + fil4 + fil5
        ' True/false questions compare two bubbles: with only the true box ticked, marking only
        ' the true bubble scores 20, while marking both or neither scores 0.
        If col185 = TF1TCheckBox.Checked And col186 = TF1FCheckBox.Checked Then trf1 = 20 Else trf1 = 0
        If col187 = TF2TCheckBox.Checked And col188 = TF2FCheckBox.Checked Then trf2 = 20 Else trf2 = 0
        If col189 = TF3TCheckBox.Checked And col190 = TF3FCheckBox.Checked Then trf3 = 20 Else trf3 = 0
        If col191 = TF4TCheckBox.Checked And col192 = TF4FCheckBox.Checked Then trf4 = 20 Else trf4 = 0
        If col193 = TF5TCheckBox.Checked And col194 = TF5FCheckBox.Checked Then trf5 = 20 Else trf5 = 0
        sumtrf = trf1 + trf2 + trf3 + trf4 + trf5

        ' A kind belongs to the test when any of its right answers is ticked.
        If RBA1CheckBox.Checked Or RBA2CheckBox.Checked Or RBA3CheckBox.Checked Or RBA4CheckBox.Checked Or RBA5CheckBox.Checked Or _
           RBB1CheckBox.Checked Or RBB2CheckBox.Checked Or RBB3CheckBox.Checked Or RBB4CheckBox.Checked Or RBB5CheckBox.Checked Or _
           RBC1CheckBox.Checked Or RBC2CheckBox.Checked Or RBC3CheckBox.Checked Or RBC4CheckBox.Checked Or RBC5CheckBox.Checked Or _
           RBD1CheckBox.Checked Or RBD2CheckBox.Checked Or RBD3CheckBox.Checked Or RBD4CheckBox.Checked Or RBD5CheckBox.Checked Or _
           RBE1CheckBox.Checked Or RBE2CheckBox.Checked Or RBE3CheckBox.Checked Or RBE4CheckBox.Checked Or RBE5CheckBox.Checked Then numex1 = 1 Else numex1 = 0
        If PQ2A1CheckBox.Checked Or PQ2A2CheckBox.Checked Or PQ2A3CheckBox.Checked Or PQ2A4CheckBox.Checked Or PQ2A5CheckBox.Checked Or _
           PQ2B1CheckBox.Checked Or PQ2B2CheckBox.Checked Or PQ2B3CheckBox.Checked Or PQ2B4CheckBox.Checked Or PQ2B5CheckBox.Checked Or _
           PQ2C1CheckBox.Checked Or PQ2C2CheckBox.Checked Or PQ2C3CheckBox.Checked Or PQ2C4CheckBox.Checked Or PQ2C5CheckBox.Checked Or _
           PQ2D1CheckBox.Checked Or PQ2D2CheckBox.Checked Or PQ2D3CheckBox.Checked Or PQ2D4CheckBox.Checked Or PQ2D5CheckBox.Checked Or _
           PQ2E1CheckBox.Checked Or PQ2E2CheckBox.Checked Or PQ2E3CheckBox.Checked Or PQ2E4CheckBox.Checked Or PQ2E5CheckBox.Checked Then numex2 = 1 Else numex2 = 0
        If MATCA1CheckBox.Checked Or MATCA2CheckBox.Checked Or MATCA3CheckBox.Checked Or MATCA4CheckBox.Checked Or MATCA5CheckBox.Checked Or _
           MATCB1CheckBox.Checked Or MATCB2CheckBox.Checked Or MATCB3CheckBox.Checked Or MATCB4CheckBox.Checked Or MATCB5CheckBox.Checked Or _
           MATCC1CheckBox.Checked Or MATCC2CheckBox.Checked Or MATCC3CheckBox.Checked Or MATCC4CheckBox.Checked Or MATCC5CheckBox.Checked Or _
           MATCD1CheckBox.Checked Or MATCD2CheckBox.Checked Or MATCD3CheckBox.Checked Or MATCD4CheckBox.Checked Or MATCD5CheckBox.Checked Or _
           MATCE1CheckBox.Checked Or MATCE2CheckBox.Checked Or MATCE3CheckBox.Checked Or MATCE4CheckBox.Checked Or MATCE5CheckBox.Checked Then numex3 = 1 Else numex3 = 0
        If MC1ACheckBox.Checked Or MC1BCheckBox.Checked Or MC1CCheckBox.Checked Or MC1DCheckBox.Checked Or MC1ECheckBox.Checked Or _
           MC2ACheckBox.Checked Or MC2BCheckBox.Checked Or MC2CCheckBox.Checked Or MC2DCheckBox.Checked Or MC2ECheckBox.Checked Or _
           MC3ACheckBox.Checked Or MC3BCheckBox.Checked Or MC3CCheckBox.Checked Or MC3DCheckBox.Checked Or MC3ECheckBox.Checked Or _
           MC4ACheckBox.Checked Or MC4BCheckBox.Checked Or MC4CCheckBox.Checked Or MC4DCheckBox.Checked Or MC4ECheckBox.Checked Or _
           MC5ACheckBox.Checked Or MC5BCheckBox.Checked Or MC5CCheckBox.Checked Or MC5DCheckBox.Checked Or MC5ECheckBox.Checked Then numex4 = 1 Else numex4 = 0
        If FW1ACheckBox.Checked Or FW1BCheckBox.Checked Or FW1CCheckBox.Checked Or FW1DCheckBox.Checked Or FW1ECheckBox.Checked Or _
           FW2ACheckBox.Checked Or FW2BCheckBox.Checked Or FW2CCheckBox.Checked Or FW2DCheckBox.Checked Or FW2ECheckBox.Checked Or _
           FW3ACheckBox.Checked Or FW3BCheckBox.Checked Or FW3CCheckBox.Checked Or FW3DCheckBox.Checked Or FW3ECheckBox.Checked Or _
           FW4ACheckBox.Checked Or FW4BCheckBox.Checked Or FW4CCheckBox.Checked Or FW4DCheckBox.Checked Or FW4ECheckBox.Checked Or _
           FW5ACheckBox.Checked Or FW5BCheckBox.Checked Or FW5CCheckBox.Checked Or FW5DCheckBox.Checked Or FW5ECheckBox.Checked Then numex5 = 1 Else numex5 = 0
        ' The true/false kind uses only its ten boxes, two per question.
        If TF1TCheckBox.Checked Or TF1FCheckBox.Checked Or _
           TF2TCheckBox.Checked Or TF2FCheckBox.Checked Or _
           TF3TCheckBox.Checked Or TF3FCheckBox.Checked Or _
           TF4TCheckBox.Checked Or TF4FCheckBox.Checked Or _
           TF5TCheckBox.Checked Or TF5FCheckBox.Checked Then numex6 = 1 Else numex6 = 0
        ' totnumex counts the kinds the test holds, from 0 to 6.
        totnumex = numex1 + numex2 + numex3 + numex4 + numex5 + numex6
        ' The percentage is the mean of the included kinds. With only sumpq1 = 80 and summult = 60
        ' included, totnumex is 2 and totsum is (80 + 60) / 2 = 70. The other kinds are multiplied
        ' by 0, so their sums from blank questions have no effect.
        totsum = (sumpq1 * numex1 + sumpq2 * numex2 + summatc * numex3 + summult * numex4 + sumfil * numex5 + sumtrf * numex6) / totnumex
        ' Rescales the percentage to a mark out of 20, so 70 becomes 70 * 20 / 100 = 14.
        totsum20 = totsum * 20 / 100

        ' The new exam row, a child of the student found, takes the scores of the kinds the test
        ' holds; the bound labels show them.
        Dim exam As DataRowView = CType(Me.Εισαγωγή_εξέτασηςBindingSource.AddNew(), DataRowView)
        ' The date, names, section and group are copied from the form's controls as they stand
        ' when the row is built; the section and group come from Course_PQ1Label1 and
        ' Capter_PQ1Label1.
        exam("Ημερομηνία") = ΗμερομηνίαDateTimePicker.Value
        exam("Επώνυμο") = ΕπώνυμοLabel1.Text
        exam("Όνομα") = ΌνομαLabel1.Text
        exam("Ενότητα") = Course_PQ1Label1.Text
        exam("Ομάδα") = Capter_PQ1Label1.Text
        ' Columns of kinds not in the test are left unset, so they keep whatever AddNew gave them
        ' instead of a score.
        If numex1 = 1 Then exam("Φωτοκουίζ 1") = sumpq1
        If numex2 = 1 Then exam("Φωτοκουίζ 2") = sumpq2
        If numex3 = 1 Then exam("Αντιστοίχηση") = summatc
        If numex4 = 1 Then exam("Επιλογή σωστού") = summult
        If numex5 = 1 Then exam("Συμπλήρωση κενού") = sumfil
        If numex6 = 1 Then exam("Σωστό-Λάθος") = sumtrf
        ' Both totals are written for every exam, whichever kinds it holds.
        exam("Total Score %") = totsum
        exam("Total Score 20") = totsum20
        ' EndEdit commits the row into the exam table; the save call below then writes it to the
        ' database through UpdateAll.
        exam.EndEdit()
        ' Moves to the new row, which is the last one, so the bound controls show the exam just
        ' graded.
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast()
        Εισαγωγή_εξέτασηςBindingNavigatorSaveItem_Click(sender, e)
        ' Load disables Button3, and only this line enables it, once a sheet has been graded and
        ' saved.
        Button3.Enabled = True
    End Sub

    ' A bubble counts as marked when more than half of its pixels are darker than sen.
    Private Function Marked(ByVal bmp As Bitmap) As Boolean
        ' Counts the dark pixels over the whole bitmap, column by column.
        Dim dark As Integer = 0
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                Dim c As Color = bmp.GetPixel(x, y)
                ' CInt makes the sum an Integer, because three Byte values added as Bytes would
                ' overflow past 255. The / gives a Double, so a pixel of (30, 60, 90) averages 60
                ' and counts as dark when sen is above 60.
                If (CInt(c.R) + c.G + c.B) / 3 < sen Then dark = dark + 1
            Next
        Next
        ' Doubling the count keeps the test in whole numbers: a 10 by 10 bitmap needs 51 dark
        ' pixels, and 50 is not enough.
        Return dark * 2 > bmp.Width * bmp.Height
    End Function

    ''' <summary>
    ''' Shows the menu form again before closing this one; this pair of calls is the way back to
    ''' Form20.
    ''' </summary>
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
                ' CopyFromScreen takes whatever pixels are on screen in that area, including any
                ' window lying over this form.
                graph.CopyFromScreen(area.Location, New Point(0, 0), area.Size)
            End Using
            ' The suggested file name is the student's surname and first name from the labels,
            ' joined by a space, and the dialog opens on the desktop.
            Using sfd As New SaveFileDialog With {.FileName = ΕπώνυμοLabel1.Text + " " + ΌνομαLabel1.Text,
                                                  .Filter = "PNG Image|*.png",
                                                  .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop}
                ' If the dialog is cancelled, nothing is written and the Using block still
                ' disposes the bitmap.
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Writes PNG data whatever extension the chosen name has.
                    bmp.Save(sfd.FileName, System.Drawing.Imaging.ImageFormat.Png)
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Runs both from its tool strip button and from Button1 through PerformClick; in both cases
    ''' the id is read from Param1ToolStripTextBox.
    ''' </summary>
    Private Sub FillByIDToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByIDToolStripButton.Click
        Try
            ' CInt runs before FillByID, so empty or non-numeric text throws before the query and
            ' only shows the message.
            Me.Εισαγωγή_ΜαθητώνTableAdapter.FillByID(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών, CInt(Me.Param1ToolStripTextBox.Text))
        Catch ex As System.Exception
            ' The message is the only sign of failure. The student table keeps what it held, which
            ' after Button1's Clear is nothing.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Has no Handles clause, and Button1 calls it directly to save the exam row. Validate and
    ''' EndEdit commit pending edits before UpdateAll writes the changes of every table in the
    ''' dataset.
    ''' </summary>
    Private Sub Εισαγωγή_εξέτασηςBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

    End Sub

    ''' <summary>
    ''' UpdateAll here also writes every table with pending changes, not only the student table.
    ''' </summary>
    Private Sub Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Click
        ' ValidateChildren and EndEdit commit the pending edit of the current row first. Without them,
        ' UpdateAll would miss that edit.
        Me.ValidateChildren()
        Me.Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

    End Sub

    ''' <summary>
    ''' Follows the same pattern as FillByIDToolStripButton_Click for the exercise id in
    ''' Param1ToolStripTextBox1: text that CInt cannot parse shows a message and leaves the answer
    ''' table as it was.
    ''' </summary>
    Private Sub FillByIDEXERToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByIDEXERToolStripButton.Click
        Try
            Me.Right_Scanning_AnswersTableAdapter.FillByIDEXER(Me._MyDatabase_2DataSet.Right_Scanning_Answers, CInt(Me.Param1ToolStripTextBox1.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
