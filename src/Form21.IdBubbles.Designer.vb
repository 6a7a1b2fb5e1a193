Partial Class Form21
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label50.Location = New System.Drawing.Point(116, 53)
        Me.Label50.Margin = New System.Windows.Forms.Padding(1)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(34, 20)
        Me.Label50.TabIndex = 507
        Me.Label50.Text = "2N"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox30.Location = New System.Drawing.Point(157, 35)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(6, 6, 7, 5)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox30.TabIndex = 210
        Me.PictureBox30.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox40.Location = New System.Drawing.Point(157, 58)
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(6, 6, 7, 4)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox40.TabIndex = 220
        Me.PictureBox40.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox31.Location = New System.Drawing.Point(206, 35)
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox31.TabIndex = 211
        Me.PictureBox31.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox41.Location = New System.Drawing.Point(206, 58)
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(7, 6, 7, 4)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox41.TabIndex = 221
        Me.PictureBox41.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox32.Location = New System.Drawing.Point(255, 35)
        Me.PictureBox32.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox32.TabIndex = 212
        Me.PictureBox32.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox42.Location = New System.Drawing.Point(255, 58)
        Me.PictureBox42.Margin = New System.Windows.Forms.Padding(7, 6, 7, 4)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox42.TabIndex = 222
        Me.PictureBox42.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox33.Location = New System.Drawing.Point(304, 35)
        Me.PictureBox33.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox33.TabIndex = 213
        Me.PictureBox33.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox43.Location = New System.Drawing.Point(304, 58)
        Me.PictureBox43.Margin = New System.Windows.Forms.Padding(7, 6, 7, 4)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox43.TabIndex = 223
        Me.PictureBox43.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox34.Location = New System.Drawing.Point(353, 35)
        Me.PictureBox34.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox34.TabIndex = 214
        Me.PictureBox34.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox44.Location = New System.Drawing.Point(353, 58)
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(7, 6, 7, 4)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox44.TabIndex = 224
        Me.PictureBox44.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox35.Location = New System.Drawing.Point(402, 35)
        Me.PictureBox35.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox35.TabIndex = 215
        Me.PictureBox35.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox45.Location = New System.Drawing.Point(402, 58)
        Me.PictureBox45.Margin = New System.Windows.Forms.Padding(7, 6, 7, 4)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox45.TabIndex = 225
        Me.PictureBox45.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox36.Location = New System.Drawing.Point(451, 35)
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox36.TabIndex = 216
        Me.PictureBox36.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox46.Location = New System.Drawing.Point(451, 58)
        Me.PictureBox46.Margin = New System.Windows.Forms.Padding(7, 6, 7, 4)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox46.TabIndex = 226
        Me.PictureBox46.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox37.Location = New System.Drawing.Point(499, 35)
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(6, 6, 6, 5)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox37.TabIndex = 217
        Me.PictureBox37.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox47.Location = New System.Drawing.Point(499, 58)
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(6, 6, 6, 4)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox47.TabIndex = 227
        Me.PictureBox47.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox38.Location = New System.Drawing.Point(548, 35)
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(8, 6, 7, 5)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox38.TabIndex = 218
        Me.PictureBox38.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox48.Location = New System.Drawing.Point(548, 58)
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(8, 6, 7, 4)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox48.TabIndex = 228
        Me.PictureBox48.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox39.Location = New System.Drawing.Point(597, 35)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox39.TabIndex = 219
        Me.PictureBox39.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox49.Location = New System.Drawing.Point(597, 58)
        Me.PictureBox49.Margin = New System.Windows.Forms.Padding(7, 6, 7, 4)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox49.TabIndex = 229
        Me.PictureBox49.TabStop = False
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label49.Location = New System.Drawing.Point(116, 75)
        Me.Label49.Margin = New System.Windows.Forms.Padding(1)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(34, 19)
        Me.Label49.TabIndex = 508
        Me.Label49.Text = "3N"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox50.Location = New System.Drawing.Point(157, 80)
        Me.PictureBox50.Margin = New System.Windows.Forms.Padding(6, 6, 7, 3)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox50.TabIndex = 230
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox51.Location = New System.Drawing.Point(206, 80)
        Me.PictureBox51.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox51.TabIndex = 231
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox52.Location = New System.Drawing.Point(255, 80)
        Me.PictureBox52.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox52.TabIndex = 232
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox53.Location = New System.Drawing.Point(304, 80)
        Me.PictureBox53.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox53.TabIndex = 233
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox54.Location = New System.Drawing.Point(353, 80)
        Me.PictureBox54.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox54.TabIndex = 234
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox55.Location = New System.Drawing.Point(402, 80)
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox55.TabIndex = 235
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox56.Location = New System.Drawing.Point(451, 80)
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox56.TabIndex = 236
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox57.Location = New System.Drawing.Point(499, 80)
        Me.PictureBox57.Margin = New System.Windows.Forms.Padding(6, 6, 6, 3)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox57.TabIndex = 237
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox58.Location = New System.Drawing.Point(548, 80)
        Me.PictureBox58.Margin = New System.Windows.Forms.Padding(8, 6, 7, 3)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox58.TabIndex = 238
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox59.Location = New System.Drawing.Point(597, 80)
        Me.PictureBox59.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox59.TabIndex = 239
        Me.PictureBox59.TabStop = False
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.51868!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.48132!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(678, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(669, 32)
        Me.TableLayoutPanel10.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.Location = New System.Drawing.Point(118, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 20)
        Me.Label4.TabIndex = 352
        Me.Label4.Text = "ID EXERCISE:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2.Location = New System.Drawing.Point(253, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 22)
        Me.Label2.TabIndex = 387
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.42424!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 72.57576!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(669, 32)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label1.Location = New System.Drawing.Point(186, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 22)
        Me.Label1.TabIndex = 201
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(60, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.TabIndex = 351
        Me.Label3.Text = "ID STUDENT:"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 14
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.20122!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.083055!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.90702!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.357477!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.207325!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.393531!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.239501!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.239501!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.259259!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.111111!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.259259!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.111111!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.2564!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.09947179!))
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox29, 11, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox19, 11, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox9, 11, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label35, 11, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox28, 10, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox18, 10, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox8, 10, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label34, 10, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox27, 9, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox17, 9, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox7, 9, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label33, 9, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox26, 8, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox16, 8, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox6, 8, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label32, 8, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox25, 7, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox15, 7, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox5, 7, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label19, 7, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox24, 6, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox14, 6, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox4, 6, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox23, 5, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox13, 5, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox3, 5, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label18, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox22, 4, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox12, 4, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox2, 4, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox21, 3, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox11, 3, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label17, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox1, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label16, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label15, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label14, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label38, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label37, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label36, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox20, 2, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox10, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBoxz, 2, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 38)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 5
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.06!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.3!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.28!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.27!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.09!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(675, 100)
        Me.TableLayoutPanel8.TabIndex = 1
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox29.Location = New System.Drawing.Point(485, 80)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(6, 6, 7, 3)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox29.TabIndex = 31
        Me.PictureBox29.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox19.Location = New System.Drawing.Point(485, 57)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(6, 5, 7, 5)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox19.TabIndex = 21
        Me.PictureBox19.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox9.Location = New System.Drawing.Point(485, 35)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(6, 6, 7, 5)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox9.TabIndex = 11
        Me.PictureBox9.TabStop = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label35.Location = New System.Drawing.Point(482, 3)
        Me.Label35.Margin = New System.Windows.Forms.Padding(3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(42, 23)
        Me.Label35.TabIndex = 492
        Me.Label35.Text = "9"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox28.Location = New System.Drawing.Point(436, 80)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(6, 6, 8, 3)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox28.TabIndex = 30
        Me.PictureBox28.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox18.Location = New System.Drawing.Point(436, 57)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(6, 5, 8, 5)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox18.TabIndex = 20
        Me.PictureBox18.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.Location = New System.Drawing.Point(436, 35)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(6, 6, 8, 5)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox8.TabIndex = 10
        Me.PictureBox8.TabStop = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label34.Location = New System.Drawing.Point(433, 3)
        Me.Label34.Margin = New System.Windows.Forms.Padding(3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 23)
        Me.Label34.TabIndex = 491
        Me.Label34.Text = "8"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox27.Location = New System.Drawing.Point(388, 80)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(6, 6, 7, 3)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox27.TabIndex = 29
        Me.PictureBox27.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox17.Location = New System.Drawing.Point(388, 57)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(6, 5, 7, 5)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox17.TabIndex = 19
        Me.PictureBox17.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox7.Location = New System.Drawing.Point(388, 35)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(6, 6, 7, 5)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox7.TabIndex = 9
        Me.PictureBox7.TabStop = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label33.Location = New System.Drawing.Point(385, 3)
        Me.Label33.Margin = New System.Windows.Forms.Padding(3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 23)
        Me.Label33.TabIndex = 490
        Me.Label33.Text = "7"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox26.Location = New System.Drawing.Point(339, 80)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(6, 6, 8, 3)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox26.TabIndex = 28
        Me.PictureBox26.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox16.Location = New System.Drawing.Point(339, 57)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(6, 5, 8, 5)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox16.TabIndex = 18
        Me.PictureBox16.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.Location = New System.Drawing.Point(339, 35)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(6, 6, 8, 5)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label32.Location = New System.Drawing.Point(336, 3)
        Me.Label32.Margin = New System.Windows.Forms.Padding(3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(43, 23)
        Me.Label32.TabIndex = 489
        Me.Label32.Text = "6"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox25.Location = New System.Drawing.Point(289, 80)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(5, 6, 9, 3)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox25.TabIndex = 27
        Me.PictureBox25.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox15.Location = New System.Drawing.Point(289, 57)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(5, 5, 9, 5)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox15.TabIndex = 17
        Me.PictureBox15.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Location = New System.Drawing.Point(289, 35)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(5, 6, 9, 5)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.Location = New System.Drawing.Point(287, 3)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 23)
        Me.Label19.TabIndex = 488
        Me.Label19.Text = "5"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox24.Location = New System.Drawing.Point(241, 80)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(6, 6, 8, 3)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox24.TabIndex = 26
        Me.PictureBox24.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox14.Location = New System.Drawing.Point(241, 57)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(6, 5, 8, 5)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox14.TabIndex = 16
        Me.PictureBox14.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Location = New System.Drawing.Point(241, 35)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(6, 6, 8, 5)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox23.Location = New System.Drawing.Point(192, 80)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(7, 6, 8, 3)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox23.TabIndex = 25
        Me.PictureBox23.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox13.Location = New System.Drawing.Point(192, 57)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(7, 5, 8, 5)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox13.TabIndex = 15
        Me.PictureBox13.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(192, 35)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(7, 6, 8, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label18.Location = New System.Drawing.Point(238, 3)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 23)
        Me.Label18.TabIndex = 487
        Me.Label18.Text = "4"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox22.Location = New System.Drawing.Point(143, 80)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(6, 6, 7, 3)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox22.TabIndex = 24
        Me.PictureBox22.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Location = New System.Drawing.Point(143, 57)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(6, 5, 7, 5)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox12.TabIndex = 14
        Me.PictureBox12.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(143, 35)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(6, 6, 7, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox21.Location = New System.Drawing.Point(95, 80)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(7, 6, 7, 3)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox21.TabIndex = 23
        Me.PictureBox21.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox11.Location = New System.Drawing.Point(95, 57)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox11.TabIndex = 13
        Me.PictureBox11.TabStop = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label17.Location = New System.Drawing.Point(188, 3)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 23)
        Me.Label17.TabIndex = 486
        Me.Label17.Text = "3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(95, 35)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(7, 6, 7, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label16.Location = New System.Drawing.Point(140, 3)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 23)
        Me.Label16.TabIndex = 485
        Me.Label16.Text = "2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
