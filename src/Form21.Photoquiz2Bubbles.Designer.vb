Partial Class Form21
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Label15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label15.Location = New System.Drawing.Point(91, 3)
        Label15.Margin = New System.Windows.Forms.Padding(3)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(43, 23)
        Label15.TabIndex = 484
        Label15.Text = "1"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label14
        Label14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label14.Location = New System.Drawing.Point(45, 3)
        Label14.Margin = New System.Windows.Forms.Padding(3)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(40, 23)
        Label14.TabIndex = 483
        Label14.Text = "0"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label38
        Label38.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label38.Location = New System.Drawing.Point(9, 75)
        Label38.Margin = New System.Windows.Forms.Padding(1)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(32, 19)
        Label38.TabIndex = 495
        Label38.Text = "3N"
        'Label37
        Label37.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label37.Location = New System.Drawing.Point(9, 53)
        Label37.Margin = New System.Windows.Forms.Padding(1, 1, 1, 3)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(32, 18)
        Label37.TabIndex = 494
        Label37.Text = "2N"
        'Label36
        Label36.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label36.Location = New System.Drawing.Point(9, 30)
        Label36.Margin = New System.Windows.Forms.Padding(1)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(32, 21)
        Label36.TabIndex = 493
        Label36.Text = "1N"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PictureBox20
        PictureBox20.BackColor = System.Drawing.Color.DeepPink
        PictureBox20.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox20.Location = New System.Drawing.Point(48, 80)
        PictureBox20.Margin = New System.Windows.Forms.Padding(6, 6, 5, 3)
        PictureBox20.Name = "PictureBox20"
        PictureBox20.Size = New System.Drawing.Size(35, 12)
        PictureBox20.TabIndex = 22
        PictureBox20.TabStop = False
        'PictureBox10
        PictureBox10.BackColor = System.Drawing.Color.DeepPink
        PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox10.Location = New System.Drawing.Point(48, 57)
        PictureBox10.Margin = New System.Windows.Forms.Padding(6, 5, 5, 5)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New System.Drawing.Size(35, 12)
        PictureBox10.TabIndex = 12
        PictureBox10.TabStop = False
        'PictureBoxz
        PictureBoxz.BackColor = System.Drawing.Color.DeepPink
        PictureBoxz.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBoxz.Location = New System.Drawing.Point(48, 35)
        PictureBoxz.Margin = New System.Windows.Forms.Padding(6, 6, 5, 5)
        PictureBoxz.Name = "PictureBoxz"
        PictureBoxz.Size = New System.Drawing.Size(35, 12)
        PictureBoxz.TabIndex = 3
        PictureBoxz.TabStop = False
        'TableLayoutPanel9
        TableLayoutPanel9.ColumnCount = 5
        TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 201.0!))
        TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 147.0!))
        TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel9.Controls.Add(ΌνομαLabel1, 3, 0)
        TableLayoutPanel9.Controls.Add(Label13, 2, 0)
        TableLayoutPanel9.Controls.Add(ΕπώνυμοLabel1, 1, 0)
        TableLayoutPanel9.Controls.Add(Label12, 0, 0)
        TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel9.Location = New System.Drawing.Point(3, 141)
        TableLayoutPanel9.Name = "TableLayoutPanel9"
        TableLayoutPanel9.RowCount = 1
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel9.Size = New System.Drawing.Size(669, 26)
        TableLayoutPanel9.TabIndex = 2
        'ΌνομαLabel1
        ΌνομαLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        ΌνομαLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        ΌνομαLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ΌνομαLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Όνομα", True))
        ΌνομαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel1.ForeColor = System.Drawing.Color.DarkRed
        ΌνομαLabel1.Location = New System.Drawing.Point(360, 4)
        ΌνομαLabel1.Name = "ΌνομαLabel1"
        ΌνομαLabel1.Size = New System.Drawing.Size(121, 18)
        ΌνομαLabel1.TabIndex = 424
        'Label13
        Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label13.Location = New System.Drawing.Point(299, 5)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(55, 16)
        Label13.TabIndex = 405
        Label13.Text = "NAME:"
        'ΕπώνυμοLabel1
        ΕπώνυμοLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        ΕπώνυμοLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        ΕπώνυμοLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ΕπώνυμοLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Επώνυμο", True))
        ΕπώνυμοLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel1.ForeColor = System.Drawing.Color.DarkRed
        ΕπώνυμοLabel1.Location = New System.Drawing.Point(97, 4)
        ΕπώνυμοLabel1.Name = "ΕπώνυμοLabel1"
        ΕπώνυμοLabel1.Size = New System.Drawing.Size(194, 18)
        ΕπώνυμοLabel1.TabIndex = 423
        'Label12
        Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label12.Location = New System.Drawing.Point(4, 5)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(87, 16)
        Label12.TabIndex = 404
        Label12.Text = "SURNAME:"
        'TableLayoutPanel5
        TableLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        TableLayoutPanel5.ColumnCount = 3
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel5.Controls.Add(TableLayoutPanel27, 1, 1)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel16, 1, 2)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel15, 2, 2)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel14, 0, 2)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel13, 0, 0)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel17, 1, 0)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel18, 2, 0)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel25, 0, 1)
        TableLayoutPanel5.Controls.Add(TableLayoutPanel30, 2, 1)
        TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel5.Location = New System.Drawing.Point(0, 245)
        TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel5.Name = "TableLayoutPanel5"
        TableLayoutPanel5.RowCount = 3
        TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.88312!))
        TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 66.23376!))
        TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.23377!))
        TableLayoutPanel5.Size = New System.Drawing.Size(1350, 212)
        TableLayoutPanel5.TabIndex = 2
        'TableLayoutPanel27
        TableLayoutPanel27.ColumnCount = 1
        TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel27.Controls.Add(TableLayoutPanel36, 0, 1)
        TableLayoutPanel27.Controls.Add(TableLayoutPanel35, 0, 0)
        TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel27.Location = New System.Drawing.Point(450, 36)
        TableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel27.Name = "TableLayoutPanel27"
        TableLayoutPanel27.RowCount = 2
        TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.7305!))
        TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 82.2695!))
        TableLayoutPanel27.Size = New System.Drawing.Size(450, 141)
        TableLayoutPanel27.TabIndex = 9
        'TableLayoutPanel36
        TableLayoutPanel36.ColumnCount = 14
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.22222!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.44444!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.888889!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.555555!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.555556!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.111111!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.111111!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.555556!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.44444!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.09931064!))
        TableLayoutPanel36.Controls.Add(Label88, 1, 0)
        TableLayoutPanel36.Controls.Add(Label87, 1, 1)
        TableLayoutPanel36.Controls.Add(Label86, 1, 2)
        TableLayoutPanel36.Controls.Add(Label85, 1, 3)
        TableLayoutPanel36.Controls.Add(Label84, 1, 4)
        TableLayoutPanel36.Controls.Add(PictureBox85, 2, 0)
        TableLayoutPanel36.Controls.Add(PictureBox90, 2, 1)
        TableLayoutPanel36.Controls.Add(PictureBox95, 2, 2)
        TableLayoutPanel36.Controls.Add(PictureBox100, 2, 3)
        TableLayoutPanel36.Controls.Add(PictureBox105, 2, 4)
        TableLayoutPanel36.Controls.Add(PQ2A1CheckBox, 3, 0)
        TableLayoutPanel36.Controls.Add(PQ2E5CheckBox, 11, 4)
        TableLayoutPanel36.Controls.Add(PQ2D5CheckBox, 11, 3)
        TableLayoutPanel36.Controls.Add(PQ2C5CheckBox, 11, 2)
        TableLayoutPanel36.Controls.Add(PQ2B5CheckBox, 11, 1)
        TableLayoutPanel36.Controls.Add(PQ2A5CheckBox, 11, 0)
        TableLayoutPanel36.Controls.Add(PQ2A4CheckBox, 9, 0)
        TableLayoutPanel36.Controls.Add(PQ2B4CheckBox, 9, 1)
        TableLayoutPanel36.Controls.Add(PQ2C4CheckBox, 9, 2)
        TableLayoutPanel36.Controls.Add(PQ2D4CheckBox, 9, 3)
        TableLayoutPanel36.Controls.Add(PQ2E4CheckBox, 9, 4)
        TableLayoutPanel36.Controls.Add(PQ2A3CheckBox, 7, 0)
        TableLayoutPanel36.Controls.Add(PQ2A2CheckBox, 5, 0)
        TableLayoutPanel36.Controls.Add(PQ2B3CheckBox, 7, 1)
        TableLayoutPanel36.Controls.Add(PQ2B1CheckBox, 3, 1)
        TableLayoutPanel36.Controls.Add(PQ2C3CheckBox, 7, 2)
        TableLayoutPanel36.Controls.Add(PQ2C1CheckBox, 3, 2)
        TableLayoutPanel36.Controls.Add(PQ2D3CheckBox, 7, 3)
        TableLayoutPanel36.Controls.Add(PQ2B2CheckBox, 5, 1)
        TableLayoutPanel36.Controls.Add(PQ2E3CheckBox, 7, 4)
        TableLayoutPanel36.Controls.Add(PQ2D1CheckBox, 3, 3)
        TableLayoutPanel36.Controls.Add(PQ2E1CheckBox, 3, 4)
        TableLayoutPanel36.Controls.Add(PQ2C2CheckBox, 5, 2)
        TableLayoutPanel36.Controls.Add(PictureBox86, 4, 0)
        TableLayoutPanel36.Controls.Add(PictureBox91, 4, 1)
        TableLayoutPanel36.Controls.Add(PQ2D2CheckBox, 5, 3)
        TableLayoutPanel36.Controls.Add(PictureBox96, 4, 2)
        TableLayoutPanel36.Controls.Add(PictureBox101, 4, 3)
        TableLayoutPanel36.Controls.Add(PQ2E2CheckBox, 5, 4)
        TableLayoutPanel36.Controls.Add(PictureBox106, 4, 4)
        TableLayoutPanel36.Controls.Add(PictureBox87, 6, 0)
        TableLayoutPanel36.Controls.Add(PictureBox92, 6, 1)
        TableLayoutPanel36.Controls.Add(PictureBox97, 6, 2)
        TableLayoutPanel36.Controls.Add(PictureBox102, 6, 3)
        TableLayoutPanel36.Controls.Add(PictureBox107, 6, 4)
        TableLayoutPanel36.Controls.Add(PictureBox88, 8, 0)
        TableLayoutPanel36.Controls.Add(PictureBox93, 8, 1)
        TableLayoutPanel36.Controls.Add(PictureBox98, 8, 2)
        TableLayoutPanel36.Controls.Add(PictureBox103, 8, 3)
        TableLayoutPanel36.Controls.Add(PictureBox108, 8, 4)
        TableLayoutPanel36.Controls.Add(PictureBox89, 10, 0)
        TableLayoutPanel36.Controls.Add(PictureBox94, 10, 1)
        TableLayoutPanel36.Controls.Add(PictureBox99, 10, 2)
        TableLayoutPanel36.Controls.Add(PictureBox104, 10, 3)
        TableLayoutPanel36.Controls.Add(PictureBox109, 10, 4)
        TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel36.Location = New System.Drawing.Point(0, 25)
        TableLayoutPanel36.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel36.Name = "TableLayoutPanel36"
        TableLayoutPanel36.RowCount = 5
        TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel36.Size = New System.Drawing.Size(450, 116)
        TableLayoutPanel36.TabIndex = 2
        'Label88
        Label88.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label88.Location = New System.Drawing.Point(85, 3)
        Label88.Margin = New System.Windows.Forms.Padding(3)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(41, 17)
        Label88.TabIndex = 542
        Label88.Text = "1"
        Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label87
        Label87.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label87.Location = New System.Drawing.Point(85, 26)
        Label87.Margin = New System.Windows.Forms.Padding(3)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(41, 17)
        Label87.TabIndex = 543
        Label87.Text = "2"
        Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label86
        Label86.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label86.Location = New System.Drawing.Point(85, 49)
        Label86.Margin = New System.Windows.Forms.Padding(3)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(41, 17)
        Label86.TabIndex = 544
        Label86.Text = "3"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label85
        Label85.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label85.Location = New System.Drawing.Point(85, 72)
        Label85.Margin = New System.Windows.Forms.Padding(3)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(41, 17)
        Label85.TabIndex = 545
        Label85.Text = "4"
        Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label84
        Label84.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label84.Location = New System.Drawing.Point(85, 95)
        Label84.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(41, 17)
        Label84.TabIndex = 546
        Label84.Text = "5"
        Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PictureBox85
        PictureBox85.BackColor = System.Drawing.Color.DeepPink
        PictureBox85.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox85.Location = New System.Drawing.Point(136, 9)
        PictureBox85.Margin = New System.Windows.Forms.Padding(7, 9, 1, 2)
        PictureBox85.Name = "PictureBox85"
        PictureBox85.Size = New System.Drawing.Size(32, 12)
        PictureBox85.TabIndex = 240
        PictureBox85.TabStop = False
        'PictureBox90
        PictureBox90.BackColor = System.Drawing.Color.DeepPink
        PictureBox90.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox90.Location = New System.Drawing.Point(136, 31)
        PictureBox90.Margin = New System.Windows.Forms.Padding(7, 8, 1, 3)
        PictureBox90.Name = "PictureBox90"
        PictureBox90.Size = New System.Drawing.Size(32, 12)
        PictureBox90.TabIndex = 260
        PictureBox90.TabStop = False
        'PictureBox95
        PictureBox95.BackColor = System.Drawing.Color.DeepPink
        PictureBox95.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox95.Location = New System.Drawing.Point(136, 54)
        PictureBox95.Margin = New System.Windows.Forms.Padding(7, 8, 1, 3)
        PictureBox95.Name = "PictureBox95"
        PictureBox95.Size = New System.Drawing.Size(32, 12)
        PictureBox95.TabIndex = 255
        PictureBox95.TabStop = False
        'PictureBox100
        PictureBox100.BackColor = System.Drawing.Color.DeepPink
        PictureBox100.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox100.Location = New System.Drawing.Point(136, 77)
        PictureBox100.Margin = New System.Windows.Forms.Padding(7, 8, 1, 3)
        PictureBox100.Name = "PictureBox100"
        PictureBox100.Size = New System.Drawing.Size(32, 12)
        PictureBox100.TabIndex = 250
        PictureBox100.TabStop = False
        'PictureBox105
        PictureBox105.BackColor = System.Drawing.Color.DeepPink
        PictureBox105.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox105.Location = New System.Drawing.Point(136, 99)
        PictureBox105.Margin = New System.Windows.Forms.Padding(7, 7, 1, 7)
        PictureBox105.Name = "PictureBox105"
        PictureBox105.Size = New System.Drawing.Size(32, 10)
        PictureBox105.TabIndex = 245
        PictureBox105.TabStop = False
        'PQ2A1CheckBox
        PQ2A1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2A1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2A1CheckBox.Enabled = False
        PQ2A1CheckBox.Location = New System.Drawing.Point(171, 7)
        PQ2A1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2A1CheckBox.Name = "PQ2A1CheckBox"
        PQ2A1CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2A1CheckBox.TabIndex = 623
        PQ2A1CheckBox.UseVisualStyleBackColor = True
        'PQ2E5CheckBox
        PQ2E5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2E5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2E5CheckBox.Enabled = False
        PQ2E5CheckBox.Location = New System.Drawing.Point(369, 98)
        PQ2E5CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        PQ2E5CheckBox.Name = "PQ2E5CheckBox"
        PQ2E5CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2E5CheckBox.TabIndex = 671
        PQ2E5CheckBox.UseVisualStyleBackColor = True
        'PQ2D5CheckBox
        PQ2D5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2D5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2D5CheckBox.Enabled = False
        PQ2D5CheckBox.Location = New System.Drawing.Point(369, 76)
        PQ2D5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2D5CheckBox.Name = "PQ2D5CheckBox"
        PQ2D5CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2D5CheckBox.TabIndex = 661
        PQ2D5CheckBox.UseVisualStyleBackColor = True
        'PQ2C5CheckBox
        PQ2C5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2C5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2C5CheckBox.Enabled = False
        PQ2C5CheckBox.Location = New System.Drawing.Point(369, 53)
        PQ2C5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2C5CheckBox.Name = "PQ2C5CheckBox"
        PQ2C5CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2C5CheckBox.TabIndex = 651
        PQ2C5CheckBox.UseVisualStyleBackColor = True
        'PQ2B5CheckBox
        PQ2B5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2B5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2B5CheckBox.Enabled = False
        PQ2B5CheckBox.Location = New System.Drawing.Point(369, 30)
        PQ2B5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2B5CheckBox.Name = "PQ2B5CheckBox"
        PQ2B5CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2B5CheckBox.TabIndex = 641
        PQ2B5CheckBox.UseVisualStyleBackColor = True
        'PQ2A5CheckBox
        PQ2A5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2A5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2A5CheckBox.Enabled = False
        PQ2A5CheckBox.Location = New System.Drawing.Point(369, 7)
        PQ2A5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2A5CheckBox.Name = "PQ2A5CheckBox"
        PQ2A5CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2A5CheckBox.TabIndex = 631
        PQ2A5CheckBox.UseVisualStyleBackColor = True
        'PQ2A4CheckBox
        PQ2A4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2A4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2A4CheckBox.Enabled = False
        PQ2A4CheckBox.Location = New System.Drawing.Point(319, 7)
        PQ2A4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2A4CheckBox.Name = "PQ2A4CheckBox"
        PQ2A4CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2A4CheckBox.TabIndex = 629
        PQ2A4CheckBox.UseVisualStyleBackColor = True
        'PQ2B4CheckBox
        PQ2B4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2B4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2B4CheckBox.Enabled = False
        PQ2B4CheckBox.Location = New System.Drawing.Point(319, 30)
        PQ2B4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2B4CheckBox.Name = "PQ2B4CheckBox"
        PQ2B4CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2B4CheckBox.TabIndex = 639
        PQ2B4CheckBox.UseVisualStyleBackColor = True
        'PQ2C4CheckBox
        PQ2C4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2C4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2C4CheckBox.Enabled = False
        PQ2C4CheckBox.Location = New System.Drawing.Point(319, 53)
        PQ2C4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2C4CheckBox.Name = "PQ2C4CheckBox"
        PQ2C4CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2C4CheckBox.TabIndex = 649
        PQ2C4CheckBox.UseVisualStyleBackColor = True
        'PQ2D4CheckBox
        PQ2D4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2D4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2D4CheckBox.Enabled = False
        PQ2D4CheckBox.Location = New System.Drawing.Point(319, 76)
        PQ2D4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2D4CheckBox.Name = "PQ2D4CheckBox"
        PQ2D4CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2D4CheckBox.TabIndex = 659
        PQ2D4CheckBox.UseVisualStyleBackColor = True
        'PQ2E4CheckBox
        PQ2E4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2E4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2E4CheckBox.Enabled = False
        PQ2E4CheckBox.Location = New System.Drawing.Point(319, 98)
        PQ2E4CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        PQ2E4CheckBox.Name = "PQ2E4CheckBox"
        PQ2E4CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2E4CheckBox.TabIndex = 669
        PQ2E4CheckBox.UseVisualStyleBackColor = True
        'PQ2A3CheckBox
        PQ2A3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2A3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2A3CheckBox.Enabled = False
        PQ2A3CheckBox.Location = New System.Drawing.Point(270, 7)
        PQ2A3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2A3CheckBox.Name = "PQ2A3CheckBox"
        PQ2A3CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2A3CheckBox.TabIndex = 627
        PQ2A3CheckBox.UseVisualStyleBackColor = True
        'PQ2A2CheckBox
        PQ2A2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2A2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2A2CheckBox.Enabled = False
        PQ2A2CheckBox.Location = New System.Drawing.Point(222, 7)
        PQ2A2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2A2CheckBox.Name = "PQ2A2CheckBox"
        PQ2A2CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2A2CheckBox.TabIndex = 625
        PQ2A2CheckBox.UseVisualStyleBackColor = True
        'PQ2B3CheckBox
        PQ2B3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2B3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2B3CheckBox.Enabled = False
        PQ2B3CheckBox.Location = New System.Drawing.Point(270, 30)
        PQ2B3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2B3CheckBox.Name = "PQ2B3CheckBox"
        PQ2B3CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2B3CheckBox.TabIndex = 637
        PQ2B3CheckBox.UseVisualStyleBackColor = True
        'PQ2B1CheckBox
        PQ2B1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2B1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2B1CheckBox.Enabled = False
        PQ2B1CheckBox.Location = New System.Drawing.Point(171, 30)
        PQ2B1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2B1CheckBox.Name = "PQ2B1CheckBox"
        PQ2B1CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2B1CheckBox.TabIndex = 633
        PQ2B1CheckBox.UseVisualStyleBackColor = True
        'PQ2C3CheckBox
        PQ2C3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2C3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2C3CheckBox.Enabled = False
        PQ2C3CheckBox.Location = New System.Drawing.Point(270, 53)
        PQ2C3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2C3CheckBox.Name = "PQ2C3CheckBox"
        PQ2C3CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2C3CheckBox.TabIndex = 647
        PQ2C3CheckBox.UseVisualStyleBackColor = True
        'PQ2C1CheckBox
        PQ2C1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2C1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2C1CheckBox.Enabled = False
        PQ2C1CheckBox.Location = New System.Drawing.Point(171, 53)
        PQ2C1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2C1CheckBox.Name = "PQ2C1CheckBox"
        PQ2C1CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2C1CheckBox.TabIndex = 643
        PQ2C1CheckBox.UseVisualStyleBackColor = True
        'PQ2D3CheckBox
        PQ2D3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2D3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2D3CheckBox.Enabled = False
        PQ2D3CheckBox.Location = New System.Drawing.Point(270, 76)
        PQ2D3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2D3CheckBox.Name = "PQ2D3CheckBox"
        PQ2D3CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2D3CheckBox.TabIndex = 657
        PQ2D3CheckBox.UseVisualStyleBackColor = True
        'PQ2B2CheckBox
        PQ2B2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2B2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2B2CheckBox.Enabled = False
        PQ2B2CheckBox.Location = New System.Drawing.Point(222, 30)
        PQ2B2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2B2CheckBox.Name = "PQ2B2CheckBox"
        PQ2B2CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2B2CheckBox.TabIndex = 635
        PQ2B2CheckBox.UseVisualStyleBackColor = True
        'PQ2E3CheckBox
        PQ2E3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2E3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2E3CheckBox.Enabled = False
        PQ2E3CheckBox.Location = New System.Drawing.Point(270, 98)
        PQ2E3CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        PQ2E3CheckBox.Name = "PQ2E3CheckBox"
        PQ2E3CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2E3CheckBox.TabIndex = 667
        PQ2E3CheckBox.UseVisualStyleBackColor = True
        'PQ2D1CheckBox
        PQ2D1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2D1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2D1CheckBox.Enabled = False
        PQ2D1CheckBox.Location = New System.Drawing.Point(171, 76)
        PQ2D1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2D1CheckBox.Name = "PQ2D1CheckBox"
        PQ2D1CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2D1CheckBox.TabIndex = 653
        PQ2D1CheckBox.UseVisualStyleBackColor = True
        'PQ2E1CheckBox
        PQ2E1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2E1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2E1CheckBox.Enabled = False
        PQ2E1CheckBox.Location = New System.Drawing.Point(171, 98)
        PQ2E1CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        PQ2E1CheckBox.Name = "PQ2E1CheckBox"
        PQ2E1CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2E1CheckBox.TabIndex = 663
        PQ2E1CheckBox.UseVisualStyleBackColor = True
        'PQ2C2CheckBox
        PQ2C2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2C2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2C2CheckBox.Enabled = False
        PQ2C2CheckBox.Location = New System.Drawing.Point(222, 53)
        PQ2C2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2C2CheckBox.Name = "PQ2C2CheckBox"
        PQ2C2CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2C2CheckBox.TabIndex = 645
        PQ2C2CheckBox.UseVisualStyleBackColor = True
        'PictureBox86
        PictureBox86.BackColor = System.Drawing.Color.DeepPink
        PictureBox86.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox86.Location = New System.Drawing.Point(186, 9)
        PictureBox86.Margin = New System.Windows.Forms.Padding(0, 9, 1, 2)
        PictureBox86.Name = "PictureBox86"
        PictureBox86.Size = New System.Drawing.Size(33, 12)
        PictureBox86.TabIndex = 264
        PictureBox86.TabStop = False
        'PictureBox91
        PictureBox91.BackColor = System.Drawing.Color.DeepPink
        PictureBox91.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox91.Location = New System.Drawing.Point(186, 31)
        PictureBox91.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        PictureBox91.Name = "PictureBox91"
        PictureBox91.Size = New System.Drawing.Size(33, 12)
        PictureBox91.TabIndex = 259
        PictureBox91.TabStop = False
        'PQ2D2CheckBox
        PQ2D2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2D2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2D2CheckBox.Enabled = False
        PQ2D2CheckBox.Location = New System.Drawing.Point(222, 76)
        PQ2D2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        PQ2D2CheckBox.Name = "PQ2D2CheckBox"
        PQ2D2CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2D2CheckBox.TabIndex = 655
        PQ2D2CheckBox.UseVisualStyleBackColor = True
        'PictureBox96
        PictureBox96.BackColor = System.Drawing.Color.DeepPink
        PictureBox96.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox96.Location = New System.Drawing.Point(186, 54)
        PictureBox96.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        PictureBox96.Name = "PictureBox96"
        PictureBox96.Size = New System.Drawing.Size(33, 12)
        PictureBox96.TabIndex = 254
        PictureBox96.TabStop = False
        'PictureBox101
        PictureBox101.BackColor = System.Drawing.Color.DeepPink
        PictureBox101.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox101.Location = New System.Drawing.Point(186, 77)
        PictureBox101.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        PictureBox101.Name = "PictureBox101"
        PictureBox101.Size = New System.Drawing.Size(33, 12)
        PictureBox101.TabIndex = 249
        PictureBox101.TabStop = False
        'PQ2E2CheckBox
        PQ2E2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        PQ2E2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        PQ2E2CheckBox.Enabled = False
        PQ2E2CheckBox.Location = New System.Drawing.Point(222, 98)
        PQ2E2CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        PQ2E2CheckBox.Name = "PQ2E2CheckBox"
        PQ2E2CheckBox.Size = New System.Drawing.Size(14, 13)
        PQ2E2CheckBox.TabIndex = 665
        PQ2E2CheckBox.UseVisualStyleBackColor = True
        'PictureBox106
        PictureBox106.BackColor = System.Drawing.Color.DeepPink
        PictureBox106.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox106.Location = New System.Drawing.Point(186, 99)
        PictureBox106.Margin = New System.Windows.Forms.Padding(0, 7, 1, 7)
        PictureBox106.Name = "PictureBox106"
        PictureBox106.Size = New System.Drawing.Size(33, 10)
        PictureBox106.TabIndex = 244
        PictureBox106.TabStop = False
        'PictureBox87
        PictureBox87.BackColor = System.Drawing.Color.DeepPink
        PictureBox87.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox87.Location = New System.Drawing.Point(236, 9)
        PictureBox87.Margin = New System.Windows.Forms.Padding(0, 9, 0, 2)
        PictureBox87.Name = "PictureBox87"
        PictureBox87.Size = New System.Drawing.Size(32, 12)
        PictureBox87.TabIndex = 263
        PictureBox87.TabStop = False
        'PictureBox92
        PictureBox92.BackColor = System.Drawing.Color.DeepPink
        PictureBox92.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox92.Location = New System.Drawing.Point(236, 31)
        PictureBox92.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        PictureBox92.Name = "PictureBox92"
        PictureBox92.Size = New System.Drawing.Size(32, 12)
        PictureBox92.TabIndex = 258
        PictureBox92.TabStop = False
        'PictureBox97
        PictureBox97.BackColor = System.Drawing.Color.DeepPink
        PictureBox97.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox97.Location = New System.Drawing.Point(236, 54)
        PictureBox97.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        PictureBox97.Name = "PictureBox97"
        PictureBox97.Size = New System.Drawing.Size(32, 12)
        PictureBox97.TabIndex = 253
        PictureBox97.TabStop = False
        'PictureBox102
        PictureBox102.BackColor = System.Drawing.Color.DeepPink
        PictureBox102.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox102.Location = New System.Drawing.Point(236, 77)
        PictureBox102.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        PictureBox102.Name = "PictureBox102"
        PictureBox102.Size = New System.Drawing.Size(32, 12)
        PictureBox102.TabIndex = 248
        PictureBox102.TabStop = False
        'PictureBox107
        PictureBox107.BackColor = System.Drawing.Color.DeepPink
        PictureBox107.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox107.Location = New System.Drawing.Point(236, 99)
        PictureBox107.Margin = New System.Windows.Forms.Padding(0, 7, 0, 7)
        PictureBox107.Name = "PictureBox107"
        PictureBox107.Size = New System.Drawing.Size(32, 10)
        PictureBox107.TabIndex = 243
        PictureBox107.TabStop = False
        'PictureBox88
        PictureBox88.BackColor = System.Drawing.Color.DeepPink
        PictureBox88.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox88.Location = New System.Drawing.Point(285, 9)
        PictureBox88.Margin = New System.Windows.Forms.Padding(0, 9, 0, 2)
        PictureBox88.Name = "PictureBox88"
        PictureBox88.Size = New System.Drawing.Size(32, 12)
        PictureBox88.TabIndex = 262
        PictureBox88.TabStop = False
        'PictureBox93
        PictureBox93.BackColor = System.Drawing.Color.DeepPink
        PictureBox93.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox93.Location = New System.Drawing.Point(285, 31)
    End Sub

End Class
