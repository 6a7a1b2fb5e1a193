Partial Class Form21
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(133, 3)
        Me.Label71.Margin = New System.Windows.Forms.Padding(3)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(42, 18)
        Me.Label71.TabIndex = 525
        Me.Label71.Text = "A"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label70.Location = New System.Drawing.Point(181, 3)
        Me.Label70.Margin = New System.Windows.Forms.Padding(3)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(43, 18)
        Me.Label70.TabIndex = 526
        Me.Label70.Text = "B"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label69.Location = New System.Drawing.Point(230, 3)
        Me.Label69.Margin = New System.Windows.Forms.Padding(3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(44, 18)
        Me.Label69.TabIndex = 527
        Me.Label69.Text = "C"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label68.Location = New System.Drawing.Point(280, 3)
        Me.Label68.Margin = New System.Windows.Forms.Padding(3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(44, 18)
        Me.Label68.TabIndex = 528
        Me.Label68.Text = "D"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label67.Location = New System.Drawing.Point(330, 3)
        Me.Label67.Margin = New System.Windows.Forms.Padding(3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 18)
        Me.Label67.TabIndex = 529
        Me.Label67.Text = "E"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 1
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel34, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel33, 0, 0)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(0, 33)
        Me.TableLayoutPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 2
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.90141!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.09859!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(450, 142)
        Me.TableLayoutPanel26.TabIndex = 9
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.ColumnCount = 14
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.22195!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.57224!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.371982!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.570755!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.591605!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.600761!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.361557!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.570755!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.361557!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.570755!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.361557!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.02085!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.7248!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.09888297!))
        Me.TableLayoutPanel34.Controls.Add(Me.Label93, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label92, 1, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label91, 1, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label90, 1, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.Label89, 1, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox110, 2, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox115, 2, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox120, 2, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox125, 2, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox130, 2, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCA1CheckBox, 3, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCB1CheckBox, 3, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCC1CheckBox, 3, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCD1CheckBox, 3, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCE1CheckBox, 3, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox111, 4, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox116, 4, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox121, 4, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox126, 4, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox131, 4, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCA2CheckBox, 5, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCB2CheckBox, 5, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCC2CheckBox, 5, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCD2CheckBox, 5, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCE2CheckBox, 5, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox112, 6, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox117, 6, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox122, 6, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox127, 6, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox132, 6, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCA3CheckBox, 7, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCB3CheckBox, 7, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCC3CheckBox, 7, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCD3CheckBox, 7, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCE3CheckBox, 7, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox113, 8, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox118, 8, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox123, 8, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox128, 8, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox133, 8, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCB4CheckBox, 9, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCC4CheckBox, 9, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCD4CheckBox, 9, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCE4CheckBox, 9, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox114, 10, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox119, 10, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox124, 10, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCE5CheckBox, 11, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCD5CheckBox, 11, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCC5CheckBox, 11, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCB5CheckBox, 11, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCA5CheckBox, 11, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox129, 10, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.PictureBox134, 10, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.MATCA4CheckBox, 9, 0)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel34.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 5
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(450, 118)
        Me.TableLayoutPanel34.TabIndex = 2
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label93.Location = New System.Drawing.Point(44, 3)
        Me.Label93.Margin = New System.Windows.Forms.Padding(3)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(41, 17)
        Me.Label93.TabIndex = 547
        Me.Label93.Text = "1"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label92.Location = New System.Drawing.Point(44, 26)
        Me.Label92.Margin = New System.Windows.Forms.Padding(3)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(41, 17)
        Me.Label92.TabIndex = 548
        Me.Label92.Text = "2"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label91.Location = New System.Drawing.Point(44, 49)
        Me.Label91.Margin = New System.Windows.Forms.Padding(3)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(41, 17)
        Me.Label91.TabIndex = 549
        Me.Label91.Text = "3"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label90.Location = New System.Drawing.Point(44, 72)
        Me.Label90.Margin = New System.Windows.Forms.Padding(3)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(41, 17)
        Me.Label90.TabIndex = 550
        Me.Label90.Text = "4"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label89.Location = New System.Drawing.Point(44, 95)
        Me.Label89.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(41, 18)
        Me.Label89.TabIndex = 551
        Me.Label89.Text = "5"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox110
        '
        Me.PictureBox110.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox110.Location = New System.Drawing.Point(96, 7)
        Me.PictureBox110.Margin = New System.Windows.Forms.Padding(8, 7, 1, 4)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox110.TabIndex = 265
        Me.PictureBox110.TabStop = False
        '
        'PictureBox115
        '
        Me.PictureBox115.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox115.Location = New System.Drawing.Point(96, 29)
        Me.PictureBox115.Margin = New System.Windows.Forms.Padding(8, 6, 1, 5)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox115.TabIndex = 285
        Me.PictureBox115.TabStop = False
        '
        'PictureBox120
        '
        Me.PictureBox120.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox120.Location = New System.Drawing.Point(96, 51)
        Me.PictureBox120.Margin = New System.Windows.Forms.Padding(8, 5, 1, 6)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox120.TabIndex = 280
        Me.PictureBox120.TabStop = False
        '
        'PictureBox125
        '
        Me.PictureBox125.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox125.Location = New System.Drawing.Point(96, 73)
        Me.PictureBox125.Margin = New System.Windows.Forms.Padding(8, 4, 1, 7)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox125.TabIndex = 275
        Me.PictureBox125.TabStop = False
        '
        'PictureBox130
        '
        Me.PictureBox130.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox130.Location = New System.Drawing.Point(96, 95)
        Me.PictureBox130.Margin = New System.Windows.Forms.Padding(8, 3, 1, 11)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox130.TabIndex = 270
        Me.PictureBox130.TabStop = False
        '
        'MATCA1CheckBox
        '
        Me.MATCA1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCA1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCA1CheckBox.Enabled = False
        Me.MATCA1CheckBox.Location = New System.Drawing.Point(132, 5)
        Me.MATCA1CheckBox.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.MATCA1CheckBox.Name = "MATCA1CheckBox"
        Me.MATCA1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCA1CheckBox.TabIndex = 693
        Me.MATCA1CheckBox.UseVisualStyleBackColor = True
        '
        'MATCB1CheckBox
        '
        Me.MATCB1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCB1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCB1CheckBox.Enabled = False
        Me.MATCB1CheckBox.Location = New System.Drawing.Point(132, 28)
        Me.MATCB1CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCB1CheckBox.Name = "MATCB1CheckBox"
        Me.MATCB1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCB1CheckBox.TabIndex = 703
        Me.MATCB1CheckBox.UseVisualStyleBackColor = True
        '
        'MATCC1CheckBox
        '
        Me.MATCC1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCC1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCC1CheckBox.Enabled = False
        Me.MATCC1CheckBox.Location = New System.Drawing.Point(132, 51)
        Me.MATCC1CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCC1CheckBox.Name = "MATCC1CheckBox"
        Me.MATCC1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCC1CheckBox.TabIndex = 713
        Me.MATCC1CheckBox.UseVisualStyleBackColor = True
        '
        'MATCD1CheckBox
        '
        Me.MATCD1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCD1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCD1CheckBox.Enabled = False
        Me.MATCD1CheckBox.Location = New System.Drawing.Point(132, 74)
        Me.MATCD1CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCD1CheckBox.Name = "MATCD1CheckBox"
        Me.MATCD1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCD1CheckBox.TabIndex = 723
        Me.MATCD1CheckBox.UseVisualStyleBackColor = True
        '
        'MATCE1CheckBox
        '
        Me.MATCE1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCE1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCE1CheckBox.Enabled = False
        Me.MATCE1CheckBox.Location = New System.Drawing.Point(132, 97)
        Me.MATCE1CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.MATCE1CheckBox.Name = "MATCE1CheckBox"
        Me.MATCE1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCE1CheckBox.TabIndex = 733
        Me.MATCE1CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox111
        '
        Me.PictureBox111.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox111.Location = New System.Drawing.Point(146, 7)
        Me.PictureBox111.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox111.TabIndex = 289
        Me.PictureBox111.TabStop = False
        '
        'PictureBox116
        '
        Me.PictureBox116.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox116.Location = New System.Drawing.Point(146, 29)
        Me.PictureBox116.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox116.TabIndex = 284
        Me.PictureBox116.TabStop = False
        '
        'PictureBox121
        '
        Me.PictureBox121.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox121.Location = New System.Drawing.Point(146, 51)
        Me.PictureBox121.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox121.TabIndex = 279
        Me.PictureBox121.TabStop = False
        '
        'PictureBox126
        '
        Me.PictureBox126.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox126.Location = New System.Drawing.Point(146, 73)
        Me.PictureBox126.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox126.TabIndex = 274
        Me.PictureBox126.TabStop = False
        '
        'PictureBox131
        '
        Me.PictureBox131.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox131.Location = New System.Drawing.Point(146, 95)
        Me.PictureBox131.Margin = New System.Windows.Forms.Padding(0, 3, 1, 11)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox131.TabIndex = 269
        Me.PictureBox131.TabStop = False
        '
        'MATCA2CheckBox
        '
        Me.MATCA2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCA2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCA2CheckBox.Enabled = False
        Me.MATCA2CheckBox.Location = New System.Drawing.Point(182, 5)
        Me.MATCA2CheckBox.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.MATCA2CheckBox.Name = "MATCA2CheckBox"
        Me.MATCA2CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCA2CheckBox.TabIndex = 695
        Me.MATCA2CheckBox.UseVisualStyleBackColor = True
        '
        'MATCB2CheckBox
        '
        Me.MATCB2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCB2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCB2CheckBox.Enabled = False
        Me.MATCB2CheckBox.Location = New System.Drawing.Point(182, 28)
        Me.MATCB2CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCB2CheckBox.Name = "MATCB2CheckBox"
        Me.MATCB2CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCB2CheckBox.TabIndex = 705
        Me.MATCB2CheckBox.UseVisualStyleBackColor = True
        '
        'MATCC2CheckBox
        '
        Me.MATCC2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCC2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCC2CheckBox.Enabled = False
        Me.MATCC2CheckBox.Location = New System.Drawing.Point(182, 51)
        Me.MATCC2CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCC2CheckBox.Name = "MATCC2CheckBox"
        Me.MATCC2CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCC2CheckBox.TabIndex = 715
        Me.MATCC2CheckBox.UseVisualStyleBackColor = True
        '
        'MATCD2CheckBox
        '
        Me.MATCD2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCD2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCD2CheckBox.Enabled = False
        Me.MATCD2CheckBox.Location = New System.Drawing.Point(182, 74)
        Me.MATCD2CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCD2CheckBox.Name = "MATCD2CheckBox"
        Me.MATCD2CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCD2CheckBox.TabIndex = 725
        Me.MATCD2CheckBox.UseVisualStyleBackColor = True
        '
        'MATCE2CheckBox
        '
        Me.MATCE2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCE2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCE2CheckBox.Enabled = False
        Me.MATCE2CheckBox.Location = New System.Drawing.Point(182, 97)
        Me.MATCE2CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.MATCE2CheckBox.Name = "MATCE2CheckBox"
        Me.MATCE2CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCE2CheckBox.TabIndex = 735
        Me.MATCE2CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox112
        '
        Me.PictureBox112.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox112.Location = New System.Drawing.Point(196, 7)
        Me.PictureBox112.Margin = New System.Windows.Forms.Padding(0, 7, 0, 4)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox112.TabIndex = 288
        Me.PictureBox112.TabStop = False
        '
        'PictureBox117
        '
        Me.PictureBox117.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox117.Location = New System.Drawing.Point(196, 29)
        Me.PictureBox117.Margin = New System.Windows.Forms.Padding(0, 6, 0, 5)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox117.TabIndex = 283
        Me.PictureBox117.TabStop = False
        '
        'PictureBox122
        '
        Me.PictureBox122.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox122.Location = New System.Drawing.Point(196, 51)
        Me.PictureBox122.Margin = New System.Windows.Forms.Padding(0, 5, 0, 6)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox122.TabIndex = 278
        Me.PictureBox122.TabStop = False
        '
        'PictureBox127
        '
        Me.PictureBox127.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox127.Location = New System.Drawing.Point(196, 73)
        Me.PictureBox127.Margin = New System.Windows.Forms.Padding(0, 4, 0, 7)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox127.TabIndex = 273
        Me.PictureBox127.TabStop = False
        '
        'PictureBox132
        '
        Me.PictureBox132.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox132.Location = New System.Drawing.Point(196, 95)
        Me.PictureBox132.Margin = New System.Windows.Forms.Padding(0, 3, 0, 11)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox132.TabIndex = 268
        Me.PictureBox132.TabStop = False
        '
        'MATCA3CheckBox
        '
        Me.MATCA3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCA3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCA3CheckBox.Enabled = False
        Me.MATCA3CheckBox.Location = New System.Drawing.Point(231, 5)
        Me.MATCA3CheckBox.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.MATCA3CheckBox.Name = "MATCA3CheckBox"
        Me.MATCA3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCA3CheckBox.TabIndex = 697
        Me.MATCA3CheckBox.UseVisualStyleBackColor = True
        '
        'MATCB3CheckBox
        '
        Me.MATCB3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCB3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCB3CheckBox.Enabled = False
        Me.MATCB3CheckBox.Location = New System.Drawing.Point(231, 28)
        Me.MATCB3CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCB3CheckBox.Name = "MATCB3CheckBox"
        Me.MATCB3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCB3CheckBox.TabIndex = 707
        Me.MATCB3CheckBox.UseVisualStyleBackColor = True
        '
        'MATCC3CheckBox
        '
        Me.MATCC3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCC3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCC3CheckBox.Enabled = False
        Me.MATCC3CheckBox.Location = New System.Drawing.Point(231, 51)
        Me.MATCC3CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCC3CheckBox.Name = "MATCC3CheckBox"
        Me.MATCC3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCC3CheckBox.TabIndex = 717
        Me.MATCC3CheckBox.UseVisualStyleBackColor = True
        '
        'MATCD3CheckBox
        '
        Me.MATCD3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCD3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCD3CheckBox.Enabled = False
        Me.MATCD3CheckBox.Location = New System.Drawing.Point(231, 74)
        Me.MATCD3CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCD3CheckBox.Name = "MATCD3CheckBox"
        Me.MATCD3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCD3CheckBox.TabIndex = 727
        Me.MATCD3CheckBox.UseVisualStyleBackColor = True
        '
        'MATCE3CheckBox
        '
        Me.MATCE3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCE3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCE3CheckBox.Enabled = False
        Me.MATCE3CheckBox.Location = New System.Drawing.Point(231, 97)
        Me.MATCE3CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.MATCE3CheckBox.Name = "MATCE3CheckBox"
        Me.MATCE3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.MATCE3CheckBox.TabIndex = 737
        Me.MATCE3CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox113
        '
        Me.PictureBox113.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox113.Location = New System.Drawing.Point(245, 7)
        Me.PictureBox113.Margin = New System.Windows.Forms.Padding(0, 7, 0, 4)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox113.TabIndex = 287
        Me.PictureBox113.TabStop = False
        '
        'PictureBox118
        '
        Me.PictureBox118.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox118.Location = New System.Drawing.Point(245, 29)
        Me.PictureBox118.Margin = New System.Windows.Forms.Padding(0, 6, 0, 5)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox118.TabIndex = 282
        Me.PictureBox118.TabStop = False
        '
        'PictureBox123
        '
        Me.PictureBox123.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox123.Location = New System.Drawing.Point(245, 51)
        Me.PictureBox123.Margin = New System.Windows.Forms.Padding(0, 5, 0, 6)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox123.TabIndex = 277
        Me.PictureBox123.TabStop = False
        '
        'PictureBox128
        '
        Me.PictureBox128.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox128.Location = New System.Drawing.Point(245, 73)
        Me.PictureBox128.Margin = New System.Windows.Forms.Padding(0, 4, 0, 7)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox128.TabIndex = 272
        Me.PictureBox128.TabStop = False
        '
        'PictureBox133
        '
        Me.PictureBox133.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox133.Location = New System.Drawing.Point(245, 95)
        Me.PictureBox133.Margin = New System.Windows.Forms.Padding(0, 3, 0, 11)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox133.TabIndex = 267
        Me.PictureBox133.TabStop = False
        '
        'MATCB4CheckBox
        '
        Me.MATCB4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCB4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCB4CheckBox.Enabled = False
        Me.MATCB4CheckBox.Location = New System.Drawing.Point(280, 28)
        Me.MATCB4CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCB4CheckBox.Name = "MATCB4CheckBox"
        Me.MATCB4CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCB4CheckBox.TabIndex = 709
        Me.MATCB4CheckBox.UseVisualStyleBackColor = True
        '
        'MATCC4CheckBox
        '
        Me.MATCC4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCC4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCC4CheckBox.Enabled = False
        Me.MATCC4CheckBox.Location = New System.Drawing.Point(280, 51)
        Me.MATCC4CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCC4CheckBox.Name = "MATCC4CheckBox"
        Me.MATCC4CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCC4CheckBox.TabIndex = 719
        Me.MATCC4CheckBox.UseVisualStyleBackColor = True
        '
        'MATCD4CheckBox
        '
        Me.MATCD4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCD4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCD4CheckBox.Enabled = False
        Me.MATCD4CheckBox.Location = New System.Drawing.Point(280, 74)
        Me.MATCD4CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCD4CheckBox.Name = "MATCD4CheckBox"
        Me.MATCD4CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCD4CheckBox.TabIndex = 729
        Me.MATCD4CheckBox.UseVisualStyleBackColor = True
        '
        'MATCE4CheckBox
        '
        Me.MATCE4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCE4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCE4CheckBox.Enabled = False
        Me.MATCE4CheckBox.Location = New System.Drawing.Point(280, 97)
        Me.MATCE4CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.MATCE4CheckBox.Name = "MATCE4CheckBox"
        Me.MATCE4CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCE4CheckBox.TabIndex = 739
        Me.MATCE4CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox114
        '
        Me.PictureBox114.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox114.Location = New System.Drawing.Point(294, 7)
        Me.PictureBox114.Margin = New System.Windows.Forms.Padding(0, 7, 0, 4)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox114.TabIndex = 286
        Me.PictureBox114.TabStop = False
        '
        'PictureBox119
        '
        Me.PictureBox119.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox119.Location = New System.Drawing.Point(294, 29)
        Me.PictureBox119.Margin = New System.Windows.Forms.Padding(0, 6, 0, 5)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox119.TabIndex = 281
        Me.PictureBox119.TabStop = False
        '
        'PictureBox124
        '
        Me.PictureBox124.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox124.Location = New System.Drawing.Point(294, 51)
        Me.PictureBox124.Margin = New System.Windows.Forms.Padding(0, 5, 0, 6)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox124.TabIndex = 276
        Me.PictureBox124.TabStop = False
        '
        'MATCE5CheckBox
        '
        Me.MATCE5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCE5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCE5CheckBox.Enabled = False
        Me.MATCE5CheckBox.Location = New System.Drawing.Point(330, 97)
        Me.MATCE5CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.MATCE5CheckBox.Name = "MATCE5CheckBox"
        Me.MATCE5CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCE5CheckBox.TabIndex = 741
        Me.MATCE5CheckBox.UseVisualStyleBackColor = True
        '
        'MATCD5CheckBox
        '
        Me.MATCD5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCD5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCD5CheckBox.Enabled = False
        Me.MATCD5CheckBox.Location = New System.Drawing.Point(330, 74)
        Me.MATCD5CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCD5CheckBox.Name = "MATCD5CheckBox"
        Me.MATCD5CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCD5CheckBox.TabIndex = 731
        Me.MATCD5CheckBox.UseVisualStyleBackColor = True
        '
        'MATCC5CheckBox
        '
        Me.MATCC5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCC5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCC5CheckBox.Enabled = False
        Me.MATCC5CheckBox.Location = New System.Drawing.Point(330, 51)
        Me.MATCC5CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCC5CheckBox.Name = "MATCC5CheckBox"
        Me.MATCC5CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCC5CheckBox.TabIndex = 721
        Me.MATCC5CheckBox.UseVisualStyleBackColor = True
        '
        'MATCB5CheckBox
        '
        Me.MATCB5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCB5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCB5CheckBox.Enabled = False
        Me.MATCB5CheckBox.Location = New System.Drawing.Point(330, 28)
        Me.MATCB5CheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MATCB5CheckBox.Name = "MATCB5CheckBox"
        Me.MATCB5CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCB5CheckBox.TabIndex = 711
        Me.MATCB5CheckBox.UseVisualStyleBackColor = True
        '
        'MATCA5CheckBox
        '
        Me.MATCA5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCA5CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.MATCA5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCA5CheckBox.Enabled = False
        Me.MATCA5CheckBox.Location = New System.Drawing.Point(330, 5)
        Me.MATCA5CheckBox.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.MATCA5CheckBox.Name = "MATCA5CheckBox"
        Me.MATCA5CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCA5CheckBox.TabIndex = 701
        Me.MATCA5CheckBox.UseVisualStyleBackColor = False
        '
        'PictureBox129
        '
        Me.PictureBox129.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox129.Location = New System.Drawing.Point(294, 73)
        Me.PictureBox129.Margin = New System.Windows.Forms.Padding(0, 4, 0, 7)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox129.TabIndex = 271
        Me.PictureBox129.TabStop = False
        '
        'PictureBox134
        '
        Me.PictureBox134.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox134.Location = New System.Drawing.Point(294, 95)
        Me.PictureBox134.Margin = New System.Windows.Forms.Padding(0, 3, 0, 11)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox134.TabIndex = 266
        Me.PictureBox134.TabStop = False
        '
        'MATCA4CheckBox
        '
        Me.MATCA4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MATCA4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MATCA4CheckBox.Enabled = False
        Me.MATCA4CheckBox.Location = New System.Drawing.Point(280, 5)
        Me.MATCA4CheckBox.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.MATCA4CheckBox.Name = "MATCA4CheckBox"
        Me.MATCA4CheckBox.Size = New System.Drawing.Size(13, 13)
        Me.MATCA4CheckBox.TabIndex = 699
        Me.MATCA4CheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 8
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.63723!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.93436!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.93436!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.15751!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.88889!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.11111!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.02868255!))
        Me.TableLayoutPanel33.Controls.Add(Me.Label66, 1, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label65, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label64, 3, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label63, 4, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label62, 5, 0)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(450, 24)
        Me.TableLayoutPanel33.TabIndex = 1
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label66.Location = New System.Drawing.Point(91, 3)
    End Sub

End Class
