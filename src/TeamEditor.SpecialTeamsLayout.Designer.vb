Partial Class TeamEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.DB6tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB6tkl.TabIndex = 46
        Me.DB6tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6name
        '
        Me.DB6name.Location = New System.Drawing.Point(33, 159)
        Me.DB6name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6name.Name = "DB6name"
        Me.DB6name.Size = New System.Drawing.Size(205, 22)
        Me.DB6name.TabIndex = 45
        '
        'DB5tkl
        '
        Me.DB5tkl.Location = New System.Drawing.Point(243, 134)
        Me.DB5tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5tkl.Name = "DB5tkl"
        Me.DB5tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB5tkl.TabIndex = 37
        Me.DB5tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5name
        '
        Me.DB5name.Location = New System.Drawing.Point(33, 134)
        Me.DB5name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5name.Name = "DB5name"
        Me.DB5name.Size = New System.Drawing.Size(205, 22)
        Me.DB5name.TabIndex = 36
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(619, 20)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(52, 15)
        Me.Label63.TabIndex = 574
        Me.Label63.Text = "PRRAT"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(543, 20)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(52, 15)
        Me.Label79.TabIndex = 566
        Me.Label79.Text = "KRRAT"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label117.Location = New System.Drawing.Point(32, 1)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(633, 17)
        Me.Label117.TabIndex = 423
        Me.Label117.Text = "Round tackles up to next whole number in event of a half (e.g. 3.5 tackles would " & _
    "be 4)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(559, 348)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(139, 15)
        Me.Label74.TabIndex = 174
        Me.Label74.Text = "Notes for Mouseover"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(564, 185)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(139, 15)
        Me.Label73.TabIndex = 173
        Me.Label73.Text = "Notes for Mouseover"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(727, 20)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(139, 15)
        Me.Label72.TabIndex = 172
        Me.Label72.Text = "Notes for Mouseover"
        '
        'DL1notes
        '
        Me.DL1notes.Location = New System.Drawing.Point(537, 366)
        Me.DL1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1notes.Name = "DL1notes"
        Me.DL1notes.Size = New System.Drawing.Size(220, 22)
        Me.DL1notes.TabIndex = 101
        '
        'DL4notes
        '
        Me.DL4notes.Location = New System.Drawing.Point(537, 439)
        Me.DL4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4notes.Name = "DL4notes"
        Me.DL4notes.Size = New System.Drawing.Size(220, 22)
        Me.DL4notes.TabIndex = 122
        '
        'DL2notes
        '
        Me.DL2notes.Location = New System.Drawing.Point(537, 390)
        Me.DL2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2notes.Name = "DL2notes"
        Me.DL2notes.Size = New System.Drawing.Size(220, 22)
        Me.DL2notes.TabIndex = 108
        '
        'DL3notes
        '
        Me.DL3notes.Location = New System.Drawing.Point(537, 415)
        Me.DL3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3notes.Name = "DL3notes"
        Me.DL3notes.Size = New System.Drawing.Size(220, 22)
        Me.DL3notes.TabIndex = 115
        '
        'LB1notes
        '
        Me.LB1notes.Location = New System.Drawing.Point(537, 201)
        Me.LB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1notes.Name = "LB1notes"
        Me.LB1notes.Size = New System.Drawing.Size(220, 22)
        Me.LB1notes.TabIndex = 59
        '
        'LB4notes
        '
        Me.LB4notes.Location = New System.Drawing.Point(537, 274)
        Me.LB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4notes.Name = "LB4notes"
        Me.LB4notes.Size = New System.Drawing.Size(220, 22)
        Me.LB4notes.TabIndex = 80
        '
        'LB2notes
        '
        Me.LB2notes.Location = New System.Drawing.Point(537, 225)
        Me.LB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2notes.Name = "LB2notes"
        Me.LB2notes.Size = New System.Drawing.Size(220, 22)
        Me.LB2notes.TabIndex = 66
        '
        'LB3notes
        '
        Me.LB3notes.Location = New System.Drawing.Point(537, 250)
        Me.LB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3notes.Name = "LB3notes"
        Me.LB3notes.Size = New System.Drawing.Size(220, 22)
        Me.LB3notes.TabIndex = 73
        '
        'DB1notes
        '
        Me.DB1notes.Location = New System.Drawing.Point(689, 36)
        Me.DB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1notes.Name = "DB1notes"
        Me.DB1notes.Size = New System.Drawing.Size(220, 22)
        Me.DB1notes.TabIndex = 7
        '
        'DB4notes
        '
        Me.DB4notes.Location = New System.Drawing.Point(689, 110)
        Me.DB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4notes.Name = "DB4notes"
        Me.DB4notes.Size = New System.Drawing.Size(220, 22)
        Me.DB4notes.TabIndex = 34
        '
        'DB2notes
        '
        Me.DB2notes.Location = New System.Drawing.Point(689, 60)
        Me.DB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2notes.Name = "DB2notes"
        Me.DB2notes.Size = New System.Drawing.Size(220, 22)
        Me.DB2notes.TabIndex = 16
        '
        'DB3notes
        '
        Me.DB3notes.Location = New System.Drawing.Point(689, 85)
        Me.DB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3notes.Name = "DB3notes"
        Me.DB3notes.Size = New System.Drawing.Size(220, 22)
        Me.DB3notes.TabIndex = 25
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(248, 348)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 15)
        Me.Label71.TabIndex = 156
        Me.Label71.Text = "TKL"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(248, 185)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 15)
        Me.Label67.TabIndex = 152
        Me.Label67.Text = "TKL"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(451, 20)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(58, 15)
        Me.Label61.TabIndex = 149
        Me.Label61.Text = "BLZRAT"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(371, 20)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 15)
        Me.Label60.TabIndex = 148
        Me.Label60.Text = "RUNRAT"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(289, 20)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(68, 15)
        Me.Label59.TabIndex = 147
        Me.Label59.Text = "PASSRAT"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(245, 20)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 15)
        Me.Label58.TabIndex = 146
        Me.Label58.Text = "TKL"
        '
        'DL3name
        '
        Me.DL3name.Location = New System.Drawing.Point(33, 415)
        Me.DL3name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3name.Name = "DL3name"
        Me.DL3name.Size = New System.Drawing.Size(205, 22)
        Me.DL3name.TabIndex = 110
        '
        'DL3tkl
        '
        Me.DL3tkl.Location = New System.Drawing.Point(243, 415)
        Me.DL3tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3tkl.Name = "DL3tkl"
        Me.DL3tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL3tkl.TabIndex = 111
        Me.DL3tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL4name
        '
        Me.DL4name.Location = New System.Drawing.Point(33, 439)
        Me.DL4name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4name.Name = "DL4name"
        Me.DL4name.Size = New System.Drawing.Size(205, 22)
        Me.DL4name.TabIndex = 117
        '
        'DL4tkl
        '
        Me.DL4tkl.Location = New System.Drawing.Point(243, 439)
        Me.DL4tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4tkl.Name = "DL4tkl"
        Me.DL4tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL4tkl.TabIndex = 118
        Me.DL4tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(32, 348)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(170, 15)
        Me.Label34.TabIndex = 105
        Me.Label34.Text = "D-Linemen (all positions)"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage4.Controls.Add(Me.K5long)
        Me.TabPage4.Controls.Add(Me.K4long)
        Me.TabPage4.Controls.Add(Me.K3long)
        Me.TabPage4.Controls.Add(Me.K2long)
        Me.TabPage4.Controls.Add(Me.K1long)
        Me.TabPage4.Controls.Add(Me.K5mid)
        Me.TabPage4.Controls.Add(Me.K4mid)
        Me.TabPage4.Controls.Add(Me.K3mid)
        Me.TabPage4.Controls.Add(Me.K2mid)
        Me.TabPage4.Controls.Add(Me.K1mid)
        Me.TabPage4.Controls.Add(Me.K5short)
        Me.TabPage4.Controls.Add(Me.K4short)
        Me.TabPage4.Controls.Add(Me.K3short)
        Me.TabPage4.Controls.Add(Me.K2short)
        Me.TabPage4.Controls.Add(Me.K1short)
        Me.TabPage4.Controls.Add(Me.K5punt)
        Me.TabPage4.Controls.Add(Me.K4punt)
        Me.TabPage4.Controls.Add(Me.K3punt)
        Me.TabPage4.Controls.Add(Me.K2punt)
        Me.TabPage4.Controls.Add(Me.K1punt)
        Me.TabPage4.Controls.Add(Me.KR4pr)
        Me.TabPage4.Controls.Add(Me.KR4kr)
        Me.TabPage4.Controls.Add(Me.KR3pr)
        Me.TabPage4.Controls.Add(Me.KR3kr)
        Me.TabPage4.Controls.Add(Me.KR2pr)
        Me.TabPage4.Controls.Add(Me.KR2kr)
        Me.TabPage4.Controls.Add(Me.KR1pr)
        Me.TabPage4.Controls.Add(Me.KR1kr)
        Me.TabPage4.Controls.Add(Me.Label130)
        Me.TabPage4.Controls.Add(Me.Label112)
        Me.TabPage4.Controls.Add(Me.Kcheck5)
        Me.TabPage4.Controls.Add(Me.Snamesandstats)
        Me.TabPage4.Controls.Add(Me.Sstats)
        Me.TabPage4.Controls.Add(Me.Label107)
        Me.TabPage4.Controls.Add(Me.Snames)
        Me.TabPage4.Controls.Add(Me.Label108)
        Me.TabPage4.Controls.Add(Me.KRcheck4)
        Me.TabPage4.Controls.Add(Me.KRcheck3)
        Me.TabPage4.Controls.Add(Me.KRcheck2)
        Me.TabPage4.Controls.Add(Me.KRcheck1)
        Me.TabPage4.Controls.Add(Me.Kcheck4)
        Me.TabPage4.Controls.Add(Me.Kcheck3)
        Me.TabPage4.Controls.Add(Me.Kcheck2)
        Me.TabPage4.Controls.Add(Me.Kcheck1)
        Me.TabPage4.Controls.Add(Me.KR4exp)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Controls.Add(Me.KR1exp)
        Me.TabPage4.Controls.Add(Me.KR2exp)
        Me.TabPage4.Controls.Add(Me.KR3exp)
        Me.TabPage4.Controls.Add(Me.K4exp)
        Me.TabPage4.Controls.Add(Me.K5exp)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.K1exp)
        Me.TabPage4.Controls.Add(Me.K2exp)
        Me.TabPage4.Controls.Add(Me.K3exp)
        Me.TabPage4.Controls.Add(Me.KR4notes)
        Me.TabPage4.Controls.Add(Me.KR3notes)
        Me.TabPage4.Controls.Add(Me.KR2notes)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Controls.Add(Me.KR1notes)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.KR3name)
        Me.TabPage4.Controls.Add(Me.KR4name)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.Label85)
        Me.TabPage4.Controls.Add(Me.K5notes)
        Me.TabPage4.Controls.Add(Me.K5tb)
        Me.TabPage4.Controls.Add(Me.K5name)
        Me.TabPage4.Controls.Add(Me.K5lg)
        Me.TabPage4.Controls.Add(Me.K4notes)
        Me.TabPage4.Controls.Add(Me.K4tb)
        Me.TabPage4.Controls.Add(Me.K4name)
        Me.TabPage4.Controls.Add(Me.K4lg)
        Me.TabPage4.Controls.Add(Me.K3notes)
        Me.TabPage4.Controls.Add(Me.K3tb)
        Me.TabPage4.Controls.Add(Me.K3name)
        Me.TabPage4.Controls.Add(Me.K3lg)
        Me.TabPage4.Controls.Add(Me.K2notes)
        Me.TabPage4.Controls.Add(Me.K2tb)
        Me.TabPage4.Controls.Add(Me.K2name)
        Me.TabPage4.Controls.Add(Me.K2lg)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.Label115)
        Me.TabPage4.Controls.Add(Me.Label111)
        Me.TabPage4.Controls.Add(Me.Label98)
        Me.TabPage4.Controls.Add(Me.K1notes)
        Me.TabPage4.Controls.Add(Me.Label92)
        Me.TabPage4.Controls.Add(Me.Label90)
        Me.TabPage4.Controls.Add(Me.K1tb)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.K1name)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.K1lg)
        Me.TabPage4.Controls.Add(Me.KR1name)
        Me.TabPage4.Controls.Add(Me.KR2name)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "     SPECIAL TEAMS     "
        '
        'K5long
        '
        Me.K5long.Location = New System.Drawing.Point(540, 177)
        Me.K5long.Margin = New System.Windows.Forms.Padding(4)
        Me.K5long.Name = "K5long"
        Me.K5long.Size = New System.Drawing.Size(36, 22)
        Me.K5long.TabIndex = 41
        Me.K5long.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4long
        '
        Me.K4long.Location = New System.Drawing.Point(540, 150)
        Me.K4long.Margin = New System.Windows.Forms.Padding(4)
        Me.K4long.Name = "K4long"
        Me.K4long.Size = New System.Drawing.Size(36, 22)
        Me.K4long.TabIndex = 32
        Me.K4long.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3long
        '
        Me.K3long.Location = New System.Drawing.Point(540, 123)
        Me.K3long.Margin = New System.Windows.Forms.Padding(4)
        Me.K3long.Name = "K3long"
        Me.K3long.Size = New System.Drawing.Size(36, 22)
        Me.K3long.TabIndex = 23
        Me.K3long.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2long
        '
        Me.K2long.Location = New System.Drawing.Point(540, 96)
        Me.K2long.Margin = New System.Windows.Forms.Padding(4)
        Me.K2long.Name = "K2long"
        Me.K2long.Size = New System.Drawing.Size(36, 22)
        Me.K2long.TabIndex = 14
        Me.K2long.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1long
        '
        Me.K1long.Location = New System.Drawing.Point(540, 69)
        Me.K1long.Margin = New System.Windows.Forms.Padding(4)
        Me.K1long.Name = "K1long"
        Me.K1long.Size = New System.Drawing.Size(36, 22)
        Me.K1long.TabIndex = 5
        Me.K1long.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5mid
        '
        Me.K5mid.Location = New System.Drawing.Point(436, 176)
        Me.K5mid.Margin = New System.Windows.Forms.Padding(4)
        Me.K5mid.Name = "K5mid"
        Me.K5mid.Size = New System.Drawing.Size(36, 22)
        Me.K5mid.TabIndex = 40
        Me.K5mid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4mid
        '
        Me.K4mid.Location = New System.Drawing.Point(436, 149)
        Me.K4mid.Margin = New System.Windows.Forms.Padding(4)
        Me.K4mid.Name = "K4mid"
        Me.K4mid.Size = New System.Drawing.Size(36, 22)
        Me.K4mid.TabIndex = 31
        Me.K4mid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3mid
        '
        Me.K3mid.Location = New System.Drawing.Point(436, 122)
        Me.K3mid.Margin = New System.Windows.Forms.Padding(4)
        Me.K3mid.Name = "K3mid"
        Me.K3mid.Size = New System.Drawing.Size(36, 22)
        Me.K3mid.TabIndex = 22
        Me.K3mid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2mid
        '
        Me.K2mid.Location = New System.Drawing.Point(436, 95)
        Me.K2mid.Margin = New System.Windows.Forms.Padding(4)
        Me.K2mid.Name = "K2mid"
        Me.K2mid.Size = New System.Drawing.Size(36, 22)
        Me.K2mid.TabIndex = 13
        Me.K2mid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1mid
        '
        Me.K1mid.Location = New System.Drawing.Point(436, 68)
        Me.K1mid.Margin = New System.Windows.Forms.Padding(4)
        Me.K1mid.Name = "K1mid"
        Me.K1mid.Size = New System.Drawing.Size(36, 22)
        Me.K1mid.TabIndex = 4
        Me.K1mid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5short
        '
        Me.K5short.Location = New System.Drawing.Point(337, 176)
        Me.K5short.Margin = New System.Windows.Forms.Padding(4)
        Me.K5short.Name = "K5short"
        Me.K5short.Size = New System.Drawing.Size(36, 22)
        Me.K5short.TabIndex = 39
        Me.K5short.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4short
        '
        Me.K4short.Location = New System.Drawing.Point(337, 149)
        Me.K4short.Margin = New System.Windows.Forms.Padding(4)
        Me.K4short.Name = "K4short"
        Me.K4short.Size = New System.Drawing.Size(36, 22)
        Me.K4short.TabIndex = 30
        Me.K4short.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3short
        '
        Me.K3short.Location = New System.Drawing.Point(337, 122)
        Me.K3short.Margin = New System.Windows.Forms.Padding(4)
        Me.K3short.Name = "K3short"
        Me.K3short.Size = New System.Drawing.Size(36, 22)
        Me.K3short.TabIndex = 21
        Me.K3short.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2short
        '
        Me.K2short.Location = New System.Drawing.Point(337, 95)
        Me.K2short.Margin = New System.Windows.Forms.Padding(4)
        Me.K2short.Name = "K2short"
        Me.K2short.Size = New System.Drawing.Size(36, 22)
        Me.K2short.TabIndex = 12
        Me.K2short.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1short
        '
        Me.K1short.Location = New System.Drawing.Point(337, 68)
        Me.K1short.Margin = New System.Windows.Forms.Padding(4)
        Me.K1short.Name = "K1short"
        Me.K1short.Size = New System.Drawing.Size(36, 22)
        Me.K1short.TabIndex = 3
        Me.K1short.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5punt
        '
        Me.K5punt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.K5punt.FormattingEnabled = True
        Me.K5punt.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.K5punt.Location = New System.Drawing.Point(233, 175)
        Me.K5punt.Margin = New System.Windows.Forms.Padding(4)
        Me.K5punt.Name = "K5punt"
        Me.K5punt.Size = New System.Drawing.Size(75, 24)
        Me.K5punt.TabIndex = 38
        '
        'K4punt
        '
        Me.K4punt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.K4punt.FormattingEnabled = True
        Me.K4punt.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.K4punt.Location = New System.Drawing.Point(233, 148)
        Me.K4punt.Margin = New System.Windows.Forms.Padding(4)
        Me.K4punt.Name = "K4punt"
        Me.K4punt.Size = New System.Drawing.Size(75, 24)
        Me.K4punt.TabIndex = 29
        '
        'K3punt
        '
        Me.K3punt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.K3punt.FormattingEnabled = True
        Me.K3punt.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.K3punt.Location = New System.Drawing.Point(233, 121)
        Me.K3punt.Margin = New System.Windows.Forms.Padding(4)
        Me.K3punt.Name = "K3punt"
        Me.K3punt.Size = New System.Drawing.Size(75, 24)
        Me.K3punt.TabIndex = 20
        '
        'K2punt
        '
        Me.K2punt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.K2punt.FormattingEnabled = True
        Me.K2punt.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.K2punt.Location = New System.Drawing.Point(233, 94)
        Me.K2punt.Margin = New System.Windows.Forms.Padding(4)
        Me.K2punt.Name = "K2punt"
        Me.K2punt.Size = New System.Drawing.Size(75, 24)
        Me.K2punt.TabIndex = 11
        '
        'K1punt
        '
        Me.K1punt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.K1punt.FormattingEnabled = True
        Me.K1punt.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.K1punt.Location = New System.Drawing.Point(233, 66)
        Me.K1punt.Margin = New System.Windows.Forms.Padding(4)
        Me.K1punt.Name = "K1punt"
        Me.K1punt.Size = New System.Drawing.Size(75, 24)
        Me.K1punt.TabIndex = 2
        '
        'KR4pr
        '
        Me.KR4pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR4pr.FormattingEnabled = True
        Me.KR4pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR4pr.Location = New System.Drawing.Point(321, 361)
        Me.KR4pr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR4pr.Name = "KR4pr"
        Me.KR4pr.Size = New System.Drawing.Size(75, 24)
        Me.KR4pr.TabIndex = 63
        '
        'KR4kr
        '
        Me.KR4kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR4kr.FormattingEnabled = True
        Me.KR4kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR4kr.Location = New System.Drawing.Point(237, 361)
        Me.KR4kr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR4kr.Name = "KR4kr"
        Me.KR4kr.Size = New System.Drawing.Size(75, 24)
        Me.KR4kr.TabIndex = 62
        '
        'KR3pr
        '
        Me.KR3pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR3pr.FormattingEnabled = True
        Me.KR3pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR3pr.Location = New System.Drawing.Point(321, 334)
        Me.KR3pr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR3pr.Name = "KR3pr"
        Me.KR3pr.Size = New System.Drawing.Size(75, 24)
        Me.KR3pr.TabIndex = 58
        '
        'KR3kr
        '
        Me.KR3kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR3kr.FormattingEnabled = True
        Me.KR3kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR3kr.Location = New System.Drawing.Point(237, 334)
        Me.KR3kr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR3kr.Name = "KR3kr"
        Me.KR3kr.Size = New System.Drawing.Size(75, 24)
        Me.KR3kr.TabIndex = 57
        '
        'KR2pr
        '
        Me.KR2pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR2pr.FormattingEnabled = True
        Me.KR2pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR2pr.Location = New System.Drawing.Point(321, 306)
        Me.KR2pr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR2pr.Name = "KR2pr"
        Me.KR2pr.Size = New System.Drawing.Size(75, 24)
        Me.KR2pr.TabIndex = 53
        '
        'KR2kr
        '
        Me.KR2kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR2kr.FormattingEnabled = True
        Me.KR2kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR2kr.Location = New System.Drawing.Point(237, 306)
        Me.KR2kr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR2kr.Name = "KR2kr"
        Me.KR2kr.Size = New System.Drawing.Size(75, 24)
        Me.KR2kr.TabIndex = 52
        '
        'KR1pr
        '
        Me.KR1pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR1pr.FormattingEnabled = True
        Me.KR1pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR1pr.Location = New System.Drawing.Point(321, 278)
        Me.KR1pr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR1pr.Name = "KR1pr"
        Me.KR1pr.Size = New System.Drawing.Size(75, 24)
        Me.KR1pr.TabIndex = 48
        '
        'KR1kr
        '
        Me.KR1kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KR1kr.FormattingEnabled = True
        Me.KR1kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.KR1kr.Location = New System.Drawing.Point(237, 278)
        Me.KR1kr.Margin = New System.Windows.Forms.Padding(4)
        Me.KR1kr.Name = "KR1kr"
        Me.KR1kr.Size = New System.Drawing.Size(75, 24)
        Me.KR1kr.TabIndex = 47
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(201, 395)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(360, 15)
        Me.Label130.TabIndex = 869
        Me.Label130.Text = "All negative numbers should be replaced by 0s instead."
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Navy
        Me.Label112.Location = New System.Drawing.Point(780, 313)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(222, 15)
        Me.Label112.TabIndex = 868
        Me.Label112.Text = "CLICK HERE to check/uncheck all"
        '
        'Kcheck5
        '
        Me.Kcheck5.AutoSize = True
        Me.Kcheck5.Location = New System.Drawing.Point(9, 180)
        Me.Kcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck5.Name = "Kcheck5"
        Me.Kcheck5.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck5.TabIndex = 867
        Me.Kcheck5.TabStop = False
        Me.Kcheck5.UseVisualStyleBackColor = True
        '
        'Snamesandstats
        '
        Me.Snamesandstats.Location = New System.Drawing.Point(797, 382)
        Me.Snamesandstats.Margin = New System.Windows.Forms.Padding(4)
        Me.Snamesandstats.Name = "Snamesandstats"
        Me.Snamesandstats.Size = New System.Drawing.Size(205, 28)
        Me.Snamesandstats.TabIndex = 68
        Me.Snamesandstats.Text = "Names and Stats"
        Me.Snamesandstats.UseVisualStyleBackColor = True
        '
        'Sstats
        '
        Me.Sstats.Location = New System.Drawing.Point(900, 354)
        Me.Sstats.Margin = New System.Windows.Forms.Padding(4)
        Me.Sstats.Name = "Sstats"
        Me.Sstats.Size = New System.Drawing.Size(103, 28)
        Me.Sstats.TabIndex = 67
        Me.Sstats.Text = "Stats"
        Me.Sstats.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(828, 337)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(139, 15)
        Me.Label107.TabIndex = 864
        Me.Label107.Text = "Randomize Checked"
        '
        'Snames
        '
        Me.Snames.Location = New System.Drawing.Point(797, 354)
        Me.Snames.Margin = New System.Windows.Forms.Padding(4)
        Me.Snames.Name = "Snames"
        Me.Snames.Size = New System.Drawing.Size(103, 28)
        Me.Snames.TabIndex = 66
        Me.Snames.Text = "Names"
        Me.Snames.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(815, 272)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(161, 30)
        Me.Label108.TabIndex = 862
        Me.Label108.Text = "Rookies: Estimate stats " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Randomize"
        '
        'KRcheck4
        '
        Me.KRcheck4.AutoSize = True
        Me.KRcheck4.Location = New System.Drawing.Point(9, 364)
        Me.KRcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck4.Name = "KRcheck4"
        Me.KRcheck4.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck4.TabIndex = 792
        Me.KRcheck4.TabStop = False
        Me.KRcheck4.UseVisualStyleBackColor = True
        '
        'KRcheck3
        '
        Me.KRcheck3.AutoSize = True
        Me.KRcheck3.Location = New System.Drawing.Point(9, 337)
        Me.KRcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck3.Name = "KRcheck3"
        Me.KRcheck3.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck3.TabIndex = 791
        Me.KRcheck3.TabStop = False
        Me.KRcheck3.UseVisualStyleBackColor = True
        '
        'KRcheck2
        '
        Me.KRcheck2.AutoSize = True
        Me.KRcheck2.Location = New System.Drawing.Point(9, 309)
        Me.KRcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck2.Name = "KRcheck2"
        Me.KRcheck2.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck2.TabIndex = 790
        Me.KRcheck2.TabStop = False
        Me.KRcheck2.UseVisualStyleBackColor = True
        '
        'KRcheck1
        '
        Me.KRcheck1.AutoSize = True
        Me.KRcheck1.Location = New System.Drawing.Point(9, 283)
        Me.KRcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck1.Name = "KRcheck1"
        Me.KRcheck1.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck1.TabIndex = 789
        Me.KRcheck1.TabStop = False
        Me.KRcheck1.UseVisualStyleBackColor = True
        '
        'Kcheck4
        '
        Me.Kcheck4.AutoSize = True
        Me.Kcheck4.Location = New System.Drawing.Point(9, 153)
        Me.Kcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck4.Name = "Kcheck4"
        Me.Kcheck4.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck4.TabIndex = 788
        Me.Kcheck4.TabStop = False
        Me.Kcheck4.UseVisualStyleBackColor = True
        '
        'Kcheck3
        '
        Me.Kcheck3.AutoSize = True
        Me.Kcheck3.Location = New System.Drawing.Point(9, 126)
        Me.Kcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck3.Name = "Kcheck3"
        Me.Kcheck3.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck3.TabIndex = 787
        Me.Kcheck3.TabStop = False
        Me.Kcheck3.UseVisualStyleBackColor = True
        '
        'Kcheck2
        '
        Me.Kcheck2.AutoSize = True
        Me.Kcheck2.Location = New System.Drawing.Point(9, 98)
        Me.Kcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck2.Name = "Kcheck2"
        Me.Kcheck2.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck2.TabIndex = 786
        Me.Kcheck2.TabStop = False
        Me.Kcheck2.UseVisualStyleBackColor = True
        '
        'Kcheck1
        '
        Me.Kcheck1.AutoSize = True
        Me.Kcheck1.Location = New System.Drawing.Point(9, 73)
        Me.Kcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck1.Name = "Kcheck1"
        Me.Kcheck1.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck1.TabIndex = 785
        Me.Kcheck1.TabStop = False
        Me.Kcheck1.UseVisualStyleBackColor = True
        '
        'KR4exp
        '
        Me.KR4exp.Location = New System.Drawing.Point(613, 361)
        Me.KR4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.KR4exp.Name = "KR4exp"
        Me.KR4exp.Size = New System.Drawing.Size(25, 22)
        Me.KR4exp.TabIndex = 65
        Me.KR4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(609, 263)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(34, 15)
        Me.Label102.TabIndex = 703
        Me.Label102.Text = "EXP"
        '
        'KR1exp
        '
        Me.KR1exp.Location = New System.Drawing.Point(613, 279)
        Me.KR1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.KR1exp.Name = "KR1exp"
        Me.KR1exp.Size = New System.Drawing.Size(25, 22)
        Me.KR1exp.TabIndex = 50
        Me.KR1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2exp
        '
        Me.KR2exp.Location = New System.Drawing.Point(613, 306)
        Me.KR2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.KR2exp.Name = "KR2exp"
        Me.KR2exp.Size = New System.Drawing.Size(25, 22)
        Me.KR2exp.TabIndex = 55
        Me.KR2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR3exp
        '
        Me.KR3exp.Location = New System.Drawing.Point(613, 334)
        Me.KR3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.KR3exp.Name = "KR3exp"
        Me.KR3exp.Size = New System.Drawing.Size(25, 22)
        Me.KR3exp.TabIndex = 60
        Me.KR3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4exp
        '
        Me.K4exp.Location = New System.Drawing.Point(908, 150)
        Me.K4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.K4exp.Name = "K4exp"
        Me.K4exp.Size = New System.Drawing.Size(25, 22)
        Me.K4exp.TabIndex = 36
        Me.K4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5exp
        '
        Me.K5exp.Location = New System.Drawing.Point(908, 177)
        Me.K5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.K5exp.Name = "K5exp"
        Me.K5exp.Size = New System.Drawing.Size(25, 22)
        Me.K5exp.TabIndex = 45
        Me.K5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(904, 53)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(34, 15)
        Me.Label101.TabIndex = 697
        Me.Label101.Text = "EXP"
        '
        'K1exp
        '
        Me.K1exp.Location = New System.Drawing.Point(908, 69)
        Me.K1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.K1exp.Name = "K1exp"
        Me.K1exp.Size = New System.Drawing.Size(25, 22)
        Me.K1exp.TabIndex = 9
        Me.K1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2exp
        '
        Me.K2exp.Location = New System.Drawing.Point(908, 96)
        Me.K2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.K2exp.Name = "K2exp"
        Me.K2exp.Size = New System.Drawing.Size(25, 22)
        Me.K2exp.TabIndex = 18
        Me.K2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3exp
        '
        Me.K3exp.Location = New System.Drawing.Point(908, 123)
        Me.K3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.K3exp.Name = "K3exp"
        Me.K3exp.Size = New System.Drawing.Size(25, 22)
        Me.K3exp.TabIndex = 27
        Me.K3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR4notes
        '
        Me.KR4notes.Location = New System.Drawing.Point(409, 361)
        Me.KR4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.KR4notes.Name = "KR4notes"
        Me.KR4notes.Size = New System.Drawing.Size(199, 22)
        Me.KR4notes.TabIndex = 64
        '
        'KR3notes
        '
        Me.KR3notes.Location = New System.Drawing.Point(409, 334)
        Me.KR3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.KR3notes.Name = "KR3notes"
        Me.KR3notes.Size = New System.Drawing.Size(199, 22)
        Me.KR3notes.TabIndex = 59
        '
        'KR2notes
        '
        Me.KR2notes.Location = New System.Drawing.Point(409, 306)
        Me.KR2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.KR2notes.Name = "KR2notes"
        Me.KR2notes.Size = New System.Drawing.Size(199, 22)
        Me.KR2notes.TabIndex = 54
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(421, 263)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(139, 15)
        Me.Label87.TabIndex = 604
        Me.Label87.Text = "Notes for Mouseover"
        '
        'KR1notes
        '
        Me.KR1notes.Location = New System.Drawing.Point(409, 279)
        Me.KR1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.KR1notes.Name = "KR1notes"
        Me.KR1notes.Size = New System.Drawing.Size(199, 22)
        Me.KR1notes.TabIndex = 49
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(29, 235)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(676, 17)
        Me.Label86.TabIndex = 602
        Me.Label86.Text = "Kick and punt returners who qualify as RBs / WRs / DBs should have their stats li" & _
    "sted there."
        '
        'KR3name
        '
        Me.KR3name.Location = New System.Drawing.Point(31, 334)
        Me.KR3name.Margin = New System.Windows.Forms.Padding(4)
        Me.KR3name.Name = "KR3name"
        Me.KR3name.Size = New System.Drawing.Size(199, 22)
        Me.KR3name.TabIndex = 56
        '
        'KR4name
        '
        Me.KR4name.Location = New System.Drawing.Point(31, 361)
        Me.KR4name.Margin = New System.Windows.Forms.Padding(4)
        Me.KR4name.Name = "KR4name"
        Me.KR4name.Size = New System.Drawing.Size(199, 22)
        Me.KR4name.TabIndex = 61
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(331, 262)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 15)
        Me.Label10.TabIndex = 594
        Me.Label10.Text = "PRRAT"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(247, 262)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(52, 15)
        Me.Label85.TabIndex = 586
        Me.Label85.Text = "KRRAT"
        '
        'K5notes
        '
        Me.K5notes.Location = New System.Drawing.Point(707, 177)
        Me.K5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.K5notes.Name = "K5notes"
        Me.K5notes.Size = New System.Drawing.Size(199, 22)
        Me.K5notes.TabIndex = 44
        '
        'K5tb
        '
        Me.K5tb.Location = New System.Drawing.Point(660, 177)
        Me.K5tb.Margin = New System.Windows.Forms.Padding(4)
        Me.K5tb.Name = "K5tb"
        Me.K5tb.Size = New System.Drawing.Size(36, 22)
        Me.K5tb.TabIndex = 43
        Me.K5tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5name
        '
        Me.K5name.Location = New System.Drawing.Point(31, 176)
        Me.K5name.Margin = New System.Windows.Forms.Padding(4)
        Me.K5name.Name = "K5name"
        Me.K5name.Size = New System.Drawing.Size(199, 22)
        Me.K5name.TabIndex = 37
        '
        'K5lg
        '
        Me.K5lg.Location = New System.Drawing.Point(620, 177)
        Me.K5lg.Margin = New System.Windows.Forms.Padding(4)
        Me.K5lg.Name = "K5lg"
        Me.K5lg.Size = New System.Drawing.Size(31, 22)
        Me.K5lg.TabIndex = 42
        Me.K5lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4notes
        '
        Me.K4notes.Location = New System.Drawing.Point(707, 150)
        Me.K4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.K4notes.Name = "K4notes"
        Me.K4notes.Size = New System.Drawing.Size(199, 22)
        Me.K4notes.TabIndex = 35
        '
        'K4tb
        '
        Me.K4tb.Location = New System.Drawing.Point(660, 150)
        Me.K4tb.Margin = New System.Windows.Forms.Padding(4)
        Me.K4tb.Name = "K4tb"
        Me.K4tb.Size = New System.Drawing.Size(36, 22)
        Me.K4tb.TabIndex = 34
        Me.K4tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4name
        '
        Me.K4name.Location = New System.Drawing.Point(31, 149)
        Me.K4name.Margin = New System.Windows.Forms.Padding(4)
        Me.K4name.Name = "K4name"
        Me.K4name.Size = New System.Drawing.Size(199, 22)
        Me.K4name.TabIndex = 28
        '
        'K4lg
        '
        Me.K4lg.Location = New System.Drawing.Point(620, 150)
        Me.K4lg.Margin = New System.Windows.Forms.Padding(4)
        Me.K4lg.Name = "K4lg"
        Me.K4lg.Size = New System.Drawing.Size(31, 22)
        Me.K4lg.TabIndex = 33
        Me.K4lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3notes
        '
        Me.K3notes.Location = New System.Drawing.Point(707, 123)
        Me.K3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.K3notes.Name = "K3notes"
        Me.K3notes.Size = New System.Drawing.Size(199, 22)
        Me.K3notes.TabIndex = 26
        '
        'K3tb
        '
        Me.K3tb.Location = New System.Drawing.Point(660, 123)
        Me.K3tb.Margin = New System.Windows.Forms.Padding(4)
        Me.K3tb.Name = "K3tb"
        Me.K3tb.Size = New System.Drawing.Size(36, 22)
        Me.K3tb.TabIndex = 25
        Me.K3tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3name
        '
        Me.K3name.Location = New System.Drawing.Point(31, 122)
        Me.K3name.Margin = New System.Windows.Forms.Padding(4)
        Me.K3name.Name = "K3name"
        Me.K3name.Size = New System.Drawing.Size(199, 22)
        Me.K3name.TabIndex = 19
        '
        'K3lg
        '
        Me.K3lg.Location = New System.Drawing.Point(620, 123)
        Me.K3lg.Margin = New System.Windows.Forms.Padding(4)
        Me.K3lg.Name = "K3lg"
        Me.K3lg.Size = New System.Drawing.Size(31, 22)
        Me.K3lg.TabIndex = 24
        Me.K3lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2notes
        '
        Me.K2notes.Location = New System.Drawing.Point(707, 96)
        Me.K2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.K2notes.Name = "K2notes"
        Me.K2notes.Size = New System.Drawing.Size(199, 22)
        Me.K2notes.TabIndex = 17
        '
        'K2tb
        '
        Me.K2tb.Location = New System.Drawing.Point(660, 96)
        Me.K2tb.Margin = New System.Windows.Forms.Padding(4)
        Me.K2tb.Name = "K2tb"
        Me.K2tb.Size = New System.Drawing.Size(36, 22)
        Me.K2tb.TabIndex = 16
        Me.K2tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2name
        '
        Me.K2name.Location = New System.Drawing.Point(31, 95)
        Me.K2name.Margin = New System.Windows.Forms.Padding(4)
        Me.K2name.Name = "K2name"
        Me.K2name.Size = New System.Drawing.Size(199, 22)
        Me.K2name.TabIndex = 10
        '
        'K2lg
        '
        Me.K2lg.Location = New System.Drawing.Point(620, 96)
        Me.K2lg.Margin = New System.Windows.Forms.Padding(4)
        Me.K2lg.Name = "K2lg"
        Me.K2lg.Size = New System.Drawing.Size(31, 22)
        Me.K2lg.TabIndex = 15
        Me.K2lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(663, 53)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(36, 15)
        Me.Label84.TabIndex = 403
        Me.Label84.Text = "TB%"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(521, 52)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 15)
        Me.Label81.TabIndex = 402
        Me.Label81.Text = "LG FG RAT"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(412, 52)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(85, 15)
        Me.Label76.TabIndex = 397
        Me.Label76.Text = "MID FG RAT"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label115.Location = New System.Drawing.Point(29, 215)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(763, 17)
        Me.Label115.TabIndex = 391
        Me.Label115.Text = "Kick and punt returners should only be listed here if they are not found in the o" & _
    "ffense/defense sections."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(319, 52)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(78, 15)
        Me.Label111.TabIndex = 389
        Me.Label111.Text = "SH FG RAT"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(719, 53)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(139, 15)
        Me.Label98.TabIndex = 173
        Me.Label98.Text = "Notes for Mouseover"
        '
        'K1notes
        '
        Me.K1notes.Location = New System.Drawing.Point(707, 69)
        Me.K1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.K1notes.Name = "K1notes"
        Me.K1notes.Size = New System.Drawing.Size(199, 22)
        Me.K1notes.TabIndex = 8
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(235, 52)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(70, 15)
        Me.Label92.TabIndex = 112
        Me.Label92.Text = "PUNTRAT"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(606, 37)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(58, 30)
        Me.Label90.TabIndex = 110
        Me.Label90.Text = "Longest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FG"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K1tb
        '
        Me.K1tb.Location = New System.Drawing.Point(660, 69)
        Me.K1tb.Margin = New System.Windows.Forms.Padding(4)
        Me.K1tb.Name = "K1tb"
        Me.K1tb.Size = New System.Drawing.Size(36, 22)
        Me.K1tb.TabIndex = 7
        Me.K1tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage6.Controls.Add(Me.SortMachine)
        Me.TabPage6.Controls.Add(Me.baseDstarters)
        Me.TabPage6.Controls.Add(Me.Button8)
        Me.TabPage6.Controls.Add(Me.editPOS5)
        Me.TabPage6.Controls.Add(Me.editPOS4)
        Me.TabPage6.Controls.Add(Me.editPOS3)
        Me.TabPage6.Controls.Add(Me.editPOS2)
        Me.TabPage6.Controls.Add(Me.editPOS1)
        Me.TabPage6.Controls.Add(Me.editNAME5)
        Me.TabPage6.Controls.Add(Me.editNAME4)
        Me.TabPage6.Controls.Add(Me.editNAME3)
        Me.TabPage6.Controls.Add(Me.editNAME2)
        Me.TabPage6.Controls.Add(Me.editNAME1)
        Me.TabPage6.Controls.Add(Me.Label212)
        Me.TabPage6.Controls.Add(Me.DRR)
        Me.TabPage6.Controls.Add(Me.DPR)
        Me.TabPage6.Controls.Add(Me.ORR)
        Me.TabPage6.Controls.Add(Me.OPR)
        Me.TabPage6.Controls.Add(Me.Label206)
        Me.TabPage6.Controls.Add(Me.Label207)
        Me.TabPage6.Controls.Add(Me.Label205)
        Me.TabPage6.Controls.Add(Me.Label204)
        Me.TabPage6.Controls.Add(Me.Label196)
        Me.TabPage6.Controls.Add(Me.Label197)
        Me.TabPage6.Controls.Add(Me.Label198)
        Me.TabPage6.Controls.Add(Me.Label199)
        Me.TabPage6.Controls.Add(Me.PRstarter2)
        Me.TabPage6.Controls.Add(Me.PRstarter1)
        Me.TabPage6.Controls.Add(Me.KRstarter2)
        Me.TabPage6.Controls.Add(Me.KRstarter1)
        Me.TabPage6.Controls.Add(Me.Label190)
        Me.TabPage6.Controls.Add(Me.Label191)
        Me.TabPage6.Controls.Add(Me.Label192)
        Me.TabPage6.Controls.Add(Me.KOSstarter1)
        Me.TabPage6.Controls.Add(Me.Pstarter1)
        Me.TabPage6.Controls.Add(Me.Kstarter1)
        Me.TabPage6.Controls.Add(Me.nameSTARTERS)
        Me.TabPage6.Controls.Add(Me.accentSTARTERS)
        Me.TabPage6.Controls.Add(Me.Label184)
        Me.TabPage6.Controls.Add(Me.Label185)
        Me.TabPage6.Controls.Add(Me.Label186)
        Me.TabPage6.Controls.Add(Me.Label187)
        Me.TabPage6.Controls.Add(Me.Label180)
        Me.TabPage6.Controls.Add(Me.Label181)
        Me.TabPage6.Controls.Add(Me.Label182)
        Me.TabPage6.Controls.Add(Me.Label183)
        Me.TabPage6.Controls.Add(Me.Label176)
        Me.TabPage6.Controls.Add(Me.Label177)
        Me.TabPage6.Controls.Add(Me.Label178)
        Me.TabPage6.Controls.Add(Me.Label179)
        Me.TabPage6.Controls.Add(Me.Label174)
        Me.TabPage6.Controls.Add(Me.Label175)
        Me.TabPage6.Controls.Add(Me.Label171)
        Me.TabPage6.Controls.Add(Me.Label172)
        Me.TabPage6.Controls.Add(Me.Label173)
        Me.TabPage6.Controls.Add(Me.Label168)
        Me.TabPage6.Controls.Add(Me.Label169)
        Me.TabPage6.Controls.Add(Me.Label170)
        Me.TabPage6.Controls.Add(Me.Label167)
        Me.TabPage6.Controls.Add(Me.Label166)
        Me.TabPage6.Controls.Add(Me.Label165)
        Me.TabPage6.Controls.Add(Me.DLstarter4)
        Me.TabPage6.Controls.Add(Me.DLstarter3)
        Me.TabPage6.Controls.Add(Me.DLstarter2)
        Me.TabPage6.Controls.Add(Me.DLstarter1)
        Me.TabPage6.Controls.Add(Me.LBstarter4)
        Me.TabPage6.Controls.Add(Me.LBstarter3)
        Me.TabPage6.Controls.Add(Me.LBstarter2)
        Me.TabPage6.Controls.Add(Me.LBstarter1)
        Me.TabPage6.Controls.Add(Me.DBstarter4)
        Me.TabPage6.Controls.Add(Me.DBstarter3)
        Me.TabPage6.Controls.Add(Me.DBstarter2)
        Me.TabPage6.Controls.Add(Me.DBstarter1)
        Me.TabPage6.Controls.Add(Me.OLstarter5)
        Me.TabPage6.Controls.Add(Me.OLstarter4)
        Me.TabPage6.Controls.Add(Me.OLstarter3)
        Me.TabPage6.Controls.Add(Me.OLstarter2)
        Me.TabPage6.Controls.Add(Me.OLstarter1)
        Me.TabPage6.Controls.Add(Me.WRstarter3)
        Me.TabPage6.Controls.Add(Me.WRstarter2)
        Me.TabPage6.Controls.Add(Me.WRstarter1)
        Me.TabPage6.Controls.Add(Me.RBstarter2)
        Me.TabPage6.Controls.Add(Me.RBstarter1)
        Me.TabPage6.Controls.Add(Me.QBstarter1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "     STARTING LINEUPS     "
        '
        'SortMachine
        '
        Me.SortMachine.AllowUserToOrderColumns = True
        Me.SortMachine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SortMachine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnName, Me.ColumnData})
        Me.SortMachine.Location = New System.Drawing.Point(961, 319)
        Me.SortMachine.Margin = New System.Windows.Forms.Padding(4)
        Me.SortMachine.Name = "SortMachine"
        Me.SortMachine.RowHeadersWidth = 51
        Me.SortMachine.Size = New System.Drawing.Size(320, 185)
    End Sub

End Class
