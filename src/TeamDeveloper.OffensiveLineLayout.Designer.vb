Partial Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.RB1kryds.Size = New System.Drawing.Size(34, 20)
        Me.RB1kryds.TabIndex = 49
        Me.RB1kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2kr
        '
        Me.RB2kr.Location = New System.Drawing.Point(453, 140)
        Me.RB2kr.Name = "RB2kr"
        Me.RB2kr.Size = New System.Drawing.Size(20, 20)
        Me.RB2kr.TabIndex = 61
        Me.RB2kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2kryds
        '
        Me.RB2kryds.Location = New System.Drawing.Point(473, 140)
        Me.RB2kryds.Name = "RB2kryds"
        Me.RB2kryds.Size = New System.Drawing.Size(34, 20)
        Me.RB2kryds.TabIndex = 62
        Me.RB2kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3kr
        '
        Me.RB3kr.Location = New System.Drawing.Point(453, 161)
        Me.RB3kr.Name = "RB3kr"
        Me.RB3kr.Size = New System.Drawing.Size(20, 20)
        Me.RB3kr.TabIndex = 74
        Me.RB3kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3kryds
        '
        Me.RB3kryds.Location = New System.Drawing.Point(473, 161)
        Me.RB3kryds.Name = "RB3kryds"
        Me.RB3kryds.Size = New System.Drawing.Size(34, 20)
        Me.RB3kryds.TabIndex = 75
        Me.RB3kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label113.Location = New System.Drawing.Point(398, 106)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(26, 12)
        Me.Label113.TabIndex = 521
        Me.Label113.Text = "YDS"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label120.Location = New System.Drawing.Point(364, 106)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(28, 12)
        Me.Label120.TabIndex = 520
        Me.Label120.Text = "REC"
        '
        'RB1rec
        '
        Me.RB1rec.Location = New System.Drawing.Point(363, 119)
        Me.RB1rec.Name = "RB1rec"
        Me.RB1rec.Size = New System.Drawing.Size(28, 20)
        Me.RB1rec.TabIndex = 46
        Me.RB1rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1ryds
        '
        Me.RB1ryds.Location = New System.Drawing.Point(391, 119)
        Me.RB1ryds.Name = "RB1ryds"
        Me.RB1ryds.Size = New System.Drawing.Size(34, 20)
        Me.RB1ryds.TabIndex = 47
        Me.RB1ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2rec
        '
        Me.RB2rec.Location = New System.Drawing.Point(363, 140)
        Me.RB2rec.Name = "RB2rec"
        Me.RB2rec.Size = New System.Drawing.Size(28, 20)
        Me.RB2rec.TabIndex = 59
        Me.RB2rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2ryds
        '
        Me.RB2ryds.Location = New System.Drawing.Point(391, 140)
        Me.RB2ryds.Name = "RB2ryds"
        Me.RB2ryds.Size = New System.Drawing.Size(34, 20)
        Me.RB2ryds.TabIndex = 60
        Me.RB2ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3rec
        '
        Me.RB3rec.Location = New System.Drawing.Point(363, 161)
        Me.RB3rec.Name = "RB3rec"
        Me.RB3rec.Size = New System.Drawing.Size(28, 20)
        Me.RB3rec.TabIndex = 72
        Me.RB3rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3ryds
        '
        Me.RB3ryds.Location = New System.Drawing.Point(391, 161)
        Me.RB3ryds.Name = "RB3ryds"
        Me.RB3ryds.Size = New System.Drawing.Size(34, 20)
        Me.RB3ryds.TabIndex = 73
        Me.RB3ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3style
        '
        Me.RB3style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB3style.Enabled = False
        Me.RB3style.FormattingEnabled = True
        Me.RB3style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB3style.Location = New System.Drawing.Point(284, 160)
        Me.RB3style.Name = "RB3style"
        Me.RB3style.Size = New System.Drawing.Size(78, 21)
        Me.RB3style.TabIndex = 71
        '
        'RB2style
        '
        Me.RB2style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB2style.Enabled = False
        Me.RB2style.FormattingEnabled = True
        Me.RB2style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB2style.Location = New System.Drawing.Point(284, 139)
        Me.RB2style.Name = "RB2style"
        Me.RB2style.Size = New System.Drawing.Size(78, 21)
        Me.RB2style.TabIndex = 58
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label56.Location = New System.Drawing.Point(304, 105)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(37, 12)
        Me.Label56.TabIndex = 511
        Me.Label56.Text = "STYLE"
        Me.Label56.Visible = False
        '
        'RB1style
        '
        Me.RB1style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB1style.Enabled = False
        Me.RB1style.FormattingEnabled = True
        Me.RB1style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB1style.Location = New System.Drawing.Point(284, 118)
        Me.RB1style.Name = "RB1style"
        Me.RB1style.Size = New System.Drawing.Size(78, 21)
        Me.RB1style.TabIndex = 45
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label53.Location = New System.Drawing.Point(235, 105)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 12)
        Me.Label53.TabIndex = 509
        Me.Label53.Text = "FML"
        '
        'RB1fml
        '
        Me.RB1fml.Location = New System.Drawing.Point(238, 118)
        Me.RB1fml.Name = "RB1fml"
        Me.RB1fml.Size = New System.Drawing.Size(20, 20)
        Me.RB1fml.TabIndex = 44
        Me.RB1fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2fml
        '
        Me.RB2fml.Location = New System.Drawing.Point(238, 139)
        Me.RB2fml.Name = "RB2fml"
        Me.RB2fml.Size = New System.Drawing.Size(20, 20)
        Me.RB2fml.TabIndex = 57
        Me.RB2fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3fml
        '
        Me.RB3fml.Location = New System.Drawing.Point(238, 160)
        Me.RB3fml.Name = "RB3fml"
        Me.RB3fml.Size = New System.Drawing.Size(20, 20)
        Me.RB3fml.TabIndex = 70
        Me.RB3fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4mob
        '
        Me.QB4mob.AutoSize = True
        Me.QB4mob.Enabled = False
        Me.QB4mob.Location = New System.Drawing.Point(411, 86)
        Me.QB4mob.Name = "QB4mob"
        Me.QB4mob.Size = New System.Drawing.Size(15, 14)
        Me.QB4mob.TabIndex = 38
        Me.QB4mob.UseVisualStyleBackColor = True
        '
        'QB3mob
        '
        Me.QB3mob.AutoSize = True
        Me.QB3mob.Enabled = False
        Me.QB3mob.Location = New System.Drawing.Point(411, 66)
        Me.QB3mob.Name = "QB3mob"
        Me.QB3mob.Size = New System.Drawing.Size(15, 14)
        Me.QB3mob.TabIndex = 28
        Me.QB3mob.UseVisualStyleBackColor = True
        '
        'QB3car
        '
        Me.QB3car.Location = New System.Drawing.Point(316, 62)
        Me.QB3car.Name = "QB3car"
        Me.QB3car.Size = New System.Drawing.Size(28, 20)
        Me.QB3car.TabIndex = 26
        Me.QB3car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3caryds
        '
        Me.QB3caryds.Location = New System.Drawing.Point(344, 62)
        Me.QB3caryds.Name = "QB3caryds"
        Me.QB3caryds.Size = New System.Drawing.Size(34, 20)
        Me.QB3caryds.TabIndex = 27
        Me.QB3caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4car
        '
        Me.QB4car.Location = New System.Drawing.Point(316, 83)
        Me.QB4car.Name = "QB4car"
        Me.QB4car.Size = New System.Drawing.Size(28, 20)
        Me.QB4car.TabIndex = 36
        Me.QB4car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4caryds
        '
        Me.QB4caryds.Location = New System.Drawing.Point(344, 83)
        Me.QB4caryds.Name = "QB4caryds"
        Me.QB4caryds.Size = New System.Drawing.Size(34, 20)
        Me.QB4caryds.TabIndex = 37
        Me.QB4caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4notes
        '
        Me.QB4notes.Location = New System.Drawing.Point(430, 83)
        Me.QB4notes.Name = "QB4notes"
        Me.QB4notes.Size = New System.Drawing.Size(158, 20)
        Me.QB4notes.TabIndex = 39
        '
        'QB3notes
        '
        Me.QB3notes.Location = New System.Drawing.Point(430, 62)
        Me.QB3notes.Name = "QB3notes"
        Me.QB3notes.Size = New System.Drawing.Size(158, 20)
        Me.QB3notes.TabIndex = 29
        '
        'QB3name
        '
        Me.QB3name.Enabled = False
        Me.QB3name.Location = New System.Drawing.Point(23, 62)
        Me.QB3name.Name = "QB3name"
        Me.QB3name.Size = New System.Drawing.Size(150, 20)
        Me.QB3name.TabIndex = 21
        '
        'QB3comp
        '
        Me.QB3comp.Location = New System.Drawing.Point(175, 62)
        Me.QB3comp.Name = "QB3comp"
        Me.QB3comp.Size = New System.Drawing.Size(28, 20)
        Me.QB3comp.TabIndex = 22
        Me.QB3comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3att
        '
        Me.QB3att.Location = New System.Drawing.Point(203, 62)
        Me.QB3att.Name = "QB3att"
        Me.QB3att.Size = New System.Drawing.Size(28, 20)
        Me.QB3att.TabIndex = 23
        Me.QB3att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3td
        '
        Me.QB3td.Location = New System.Drawing.Point(256, 62)
        Me.QB3td.Name = "QB3td"
        Me.QB3td.Size = New System.Drawing.Size(20, 20)
        Me.QB3td.TabIndex = 24
        Me.QB3td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3int
        '
        Me.QB3int.Location = New System.Drawing.Point(276, 62)
        Me.QB3int.Name = "QB3int"
        Me.QB3int.Size = New System.Drawing.Size(20, 20)
        Me.QB3int.TabIndex = 25
        Me.QB3int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4name
        '
        Me.QB4name.Enabled = False
        Me.QB4name.Location = New System.Drawing.Point(23, 83)
        Me.QB4name.Name = "QB4name"
        Me.QB4name.Size = New System.Drawing.Size(150, 20)
        Me.QB4name.TabIndex = 31
        '
        'QB4comp
        '
        Me.QB4comp.Location = New System.Drawing.Point(175, 83)
        Me.QB4comp.Name = "QB4comp"
        Me.QB4comp.Size = New System.Drawing.Size(28, 20)
        Me.QB4comp.TabIndex = 32
        Me.QB4comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4att
        '
        Me.QB4att.Location = New System.Drawing.Point(203, 83)
        Me.QB4att.Name = "QB4att"
        Me.QB4att.Size = New System.Drawing.Size(28, 20)
        Me.QB4att.TabIndex = 33
        Me.QB4att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4td
        '
        Me.QB4td.Location = New System.Drawing.Point(256, 83)
        Me.QB4td.Name = "QB4td"
        Me.QB4td.Size = New System.Drawing.Size(20, 20)
        Me.QB4td.TabIndex = 34
        Me.QB4td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4int
        '
        Me.QB4int.Location = New System.Drawing.Point(276, 83)
        Me.QB4int.Name = "QB4int"
        Me.QB4int.Size = New System.Drawing.Size(20, 20)
        Me.QB4int.TabIndex = 35
        Me.QB4int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2mob
        '
        Me.QB2mob.AutoSize = True
        Me.QB2mob.Enabled = False
        Me.QB2mob.Location = New System.Drawing.Point(411, 44)
        Me.QB2mob.Name = "QB2mob"
        Me.QB2mob.Size = New System.Drawing.Size(15, 14)
        Me.QB2mob.TabIndex = 18
        Me.QB2mob.UseVisualStyleBackColor = True
        '
        'QB1mob
        '
        Me.QB1mob.AutoSize = True
        Me.QB1mob.Enabled = False
        Me.QB1mob.Location = New System.Drawing.Point(411, 24)
        Me.QB1mob.Name = "QB1mob"
        Me.QB1mob.Size = New System.Drawing.Size(15, 14)
        Me.QB1mob.TabIndex = 8
        Me.QB1mob.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label55.Location = New System.Drawing.Point(402, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(30, 12)
        Me.Label55.TabIndex = 485
        Me.Label55.Text = "MOB"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Location = New System.Drawing.Point(348, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 12)
        Me.Label21.TabIndex = 484
        Me.Label21.Text = "YDS"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label52.Location = New System.Drawing.Point(316, 7)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 12)
        Me.Label52.TabIndex = 483
        Me.Label52.Text = "CAR"
        '
        'QB1car
        '
        Me.QB1car.Location = New System.Drawing.Point(316, 20)
        Me.QB1car.Name = "QB1car"
        Me.QB1car.Size = New System.Drawing.Size(28, 20)
        Me.QB1car.TabIndex = 6
        Me.QB1car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1caryds
        '
        Me.QB1caryds.Location = New System.Drawing.Point(344, 20)
        Me.QB1caryds.Name = "QB1caryds"
        Me.QB1caryds.Size = New System.Drawing.Size(34, 20)
        Me.QB1caryds.TabIndex = 7
        Me.QB1caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2car
        '
        Me.QB2car.Location = New System.Drawing.Point(316, 41)
        Me.QB2car.Name = "QB2car"
        Me.QB2car.Size = New System.Drawing.Size(28, 20)
        Me.QB2car.TabIndex = 16
        Me.QB2car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2caryds
        '
        Me.QB2caryds.Location = New System.Drawing.Point(344, 41)
        Me.QB2caryds.Name = "QB2caryds"
        Me.QB2caryds.Size = New System.Drawing.Size(34, 20)
        Me.QB2caryds.TabIndex = 17
        Me.QB2caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.Location = New System.Drawing.Point(624, 106)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(112, 12)
        Me.Label47.TabIndex = 127
        Me.Label47.Text = "Notes for Mouseover"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.Location = New System.Drawing.Point(208, 105)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 12)
        Me.Label46.TabIndex = 126
        Me.Label46.Text = "YDS"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.Location = New System.Drawing.Point(174, 105)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 12)
        Me.Label45.TabIndex = 125
        Me.Label45.Text = "CAR"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.Location = New System.Drawing.Point(452, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(112, 12)
        Me.Label44.TabIndex = 124
        Me.Label44.Text = "Notes for Mouseover"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label43.Location = New System.Drawing.Point(277, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(17, 12)
        Me.Label43.TabIndex = 123
        Me.Label43.Text = "IN"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.Location = New System.Drawing.Point(258, 7)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 12)
        Me.Label42.TabIndex = 122
        Me.Label42.Text = "TD"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.Location = New System.Drawing.Point(205, 7)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(25, 12)
        Me.Label41.TabIndex = 121
        Me.Label41.Text = "ATT"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Location = New System.Drawing.Point(175, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(31, 12)
        Me.Label40.TabIndex = 120
        Me.Label40.Text = "COM"
        '
        'RB3notes
        '
        Me.RB3notes.Location = New System.Drawing.Point(612, 161)
        Me.RB3notes.Name = "RB3notes"
        Me.RB3notes.Size = New System.Drawing.Size(158, 20)
        Me.RB3notes.TabIndex = 78
        '
        'RB2notes
        '
        Me.RB2notes.Location = New System.Drawing.Point(612, 140)
        Me.RB2notes.Name = "RB2notes"
        Me.RB2notes.Size = New System.Drawing.Size(158, 20)
        Me.RB2notes.TabIndex = 65
        '
        'RB1notes
        '
        Me.RB1notes.Location = New System.Drawing.Point(612, 119)
        Me.RB1notes.Name = "RB1notes"
        Me.RB1notes.Size = New System.Drawing.Size(158, 20)
        Me.RB1notes.TabIndex = 52
        '
        'QB2notes
        '
        Me.QB2notes.Location = New System.Drawing.Point(430, 41)
        Me.QB2notes.Name = "QB2notes"
        Me.QB2notes.Size = New System.Drawing.Size(158, 20)
        Me.QB2notes.TabIndex = 19
        '
        'QB1notes
        '
        Me.QB1notes.Location = New System.Drawing.Point(430, 20)
        Me.QB1notes.Name = "QB1notes"
        Me.QB1notes.Size = New System.Drawing.Size(158, 20)
        Me.QB1notes.TabIndex = 9
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.LightSlateGray
        Me.TabPage5.Controls.Add(Me.OL8PBback)
        Me.TabPage5.Controls.Add(Me.OL7PBback)
        Me.TabPage5.Controls.Add(Me.OL6PBback)
        Me.TabPage5.Controls.Add(Me.OL5PBback)
        Me.TabPage5.Controls.Add(Me.OL4PBback)
        Me.TabPage5.Controls.Add(Me.OL3PBback)
        Me.TabPage5.Controls.Add(Me.OL2PBback)
        Me.TabPage5.Controls.Add(Me.OL1PBback)
        Me.TabPage5.Controls.Add(Me.OL8RBback)
        Me.TabPage5.Controls.Add(Me.OL7RBback)
        Me.TabPage5.Controls.Add(Me.OL6RBback)
        Me.TabPage5.Controls.Add(Me.OL5RBback)
        Me.TabPage5.Controls.Add(Me.OL4RBback)
        Me.TabPage5.Controls.Add(Me.OL3RBback)
        Me.TabPage5.Controls.Add(Me.OL2RBback)
        Me.TabPage5.Controls.Add(Me.OL1RBback)
        Me.TabPage5.Controls.Add(Me.OL7passminus)
        Me.TabPage5.Controls.Add(Me.OL8passminus)
        Me.TabPage5.Controls.Add(Me.OL6passminus)
        Me.TabPage5.Controls.Add(Me.OL4passminus)
        Me.TabPage5.Controls.Add(Me.OL5passminus)
        Me.TabPage5.Controls.Add(Me.OL1passminus)
        Me.TabPage5.Controls.Add(Me.OL2passminus)
        Me.TabPage5.Controls.Add(Me.OL3passminus)
        Me.TabPage5.Controls.Add(Me.OL7runminus)
        Me.TabPage5.Controls.Add(Me.OL8runminus)
        Me.TabPage5.Controls.Add(Me.OL6runminus)
        Me.TabPage5.Controls.Add(Me.OL4runminus)
        Me.TabPage5.Controls.Add(Me.OL5runminus)
        Me.TabPage5.Controls.Add(Me.OL1runminus)
        Me.TabPage5.Controls.Add(Me.OL2runminus)
        Me.TabPage5.Controls.Add(Me.OL3runminus)
        Me.TabPage5.Controls.Add(Me.OL7passplus)
        Me.TabPage5.Controls.Add(Me.OL8passplus)
        Me.TabPage5.Controls.Add(Me.OL6passplus)
        Me.TabPage5.Controls.Add(Me.OL4passplus)
        Me.TabPage5.Controls.Add(Me.OL5passplus)
        Me.TabPage5.Controls.Add(Me.OL1passplus)
        Me.TabPage5.Controls.Add(Me.OL2passplus)
        Me.TabPage5.Controls.Add(Me.OL3passplus)
        Me.TabPage5.Controls.Add(Me.OL7runplus)
        Me.TabPage5.Controls.Add(Me.OL8runplus)
        Me.TabPage5.Controls.Add(Me.OL6runplus)
        Me.TabPage5.Controls.Add(Me.OL4runplus)
        Me.TabPage5.Controls.Add(Me.OL5runplus)
        Me.TabPage5.Controls.Add(Me.OL1runplus)
        Me.TabPage5.Controls.Add(Me.OL2runplus)
        Me.TabPage5.Controls.Add(Me.OL3runplus)
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.Label9)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.OL7exp)
        Me.TabPage5.Controls.Add(Me.OL8exp)
        Me.TabPage5.Controls.Add(Me.OL6exp)
        Me.TabPage5.Controls.Add(Me.OL4exp)
        Me.TabPage5.Controls.Add(Me.OL5exp)
        Me.TabPage5.Controls.Add(Me.Label134)
        Me.TabPage5.Controls.Add(Me.OL1exp)
        Me.TabPage5.Controls.Add(Me.OL2exp)
        Me.TabPage5.Controls.Add(Me.OL3exp)
        Me.TabPage5.Controls.Add(Me.OL8notes)
        Me.TabPage5.Controls.Add(Me.OL7notes)
        Me.TabPage5.Controls.Add(Me.OL6notes)
        Me.TabPage5.Controls.Add(Me.OL5notes)
        Me.TabPage5.Controls.Add(Me.OL4notes)
        Me.TabPage5.Controls.Add(Me.Label135)
        Me.TabPage5.Controls.Add(Me.OL3notes)
        Me.TabPage5.Controls.Add(Me.OL2notes)
        Me.TabPage5.Controls.Add(Me.OL1notes)
        Me.TabPage5.Controls.Add(Me.OL8pass)
        Me.TabPage5.Controls.Add(Me.OL7pass)
        Me.TabPage5.Controls.Add(Me.OL6pass)
        Me.TabPage5.Controls.Add(Me.OL5pass)
        Me.TabPage5.Controls.Add(Me.OL4pass)
        Me.TabPage5.Controls.Add(Me.OL3pass)
        Me.TabPage5.Controls.Add(Me.OL2pass)
        Me.TabPage5.Controls.Add(Me.Label133)
        Me.TabPage5.Controls.Add(Me.OL1pass)
        Me.TabPage5.Controls.Add(Me.OL8run)
        Me.TabPage5.Controls.Add(Me.OL7run)
        Me.TabPage5.Controls.Add(Me.OL6run)
        Me.TabPage5.Controls.Add(Me.OL5run)
        Me.TabPage5.Controls.Add(Me.OL4run)
        Me.TabPage5.Controls.Add(Me.OL3run)
        Me.TabPage5.Controls.Add(Me.OL2run)
        Me.TabPage5.Controls.Add(Me.Label132)
        Me.TabPage5.Controls.Add(Me.OL1run)
        Me.TabPage5.Controls.Add(Me.OL7name)
        Me.TabPage5.Controls.Add(Me.OL8name)
        Me.TabPage5.Controls.Add(Me.OL6name)
        Me.TabPage5.Controls.Add(Me.OL4name)
        Me.TabPage5.Controls.Add(Me.OL5name)
        Me.TabPage5.Controls.Add(Me.Label131)
        Me.TabPage5.Controls.Add(Me.OL1name)
        Me.TabPage5.Controls.Add(Me.OL2name)
        Me.TabPage5.Controls.Add(Me.OL3name)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(795, 418)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "     OFFENSE - II     "
        '
        'OL8PBback
        '
        Me.OL8PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL8PBback.Location = New System.Drawing.Point(517, 199)
        Me.OL8PBback.Name = "OL8PBback"
        Me.OL8PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL8PBback.TabIndex = 843
        '
        'OL7PBback
        '
        Me.OL7PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL7PBback.Location = New System.Drawing.Point(517, 175)
        Me.OL7PBback.Name = "OL7PBback"
        Me.OL7PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL7PBback.TabIndex = 842
        '
        'OL6PBback
        '
        Me.OL6PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL6PBback.Location = New System.Drawing.Point(517, 151)
        Me.OL6PBback.Name = "OL6PBback"
        Me.OL6PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL6PBback.TabIndex = 841
        '
        'OL5PBback
        '
        Me.OL5PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL5PBback.Location = New System.Drawing.Point(517, 127)
        Me.OL5PBback.Name = "OL5PBback"
        Me.OL5PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL5PBback.TabIndex = 840
        '
        'OL4PBback
        '
        Me.OL4PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL4PBback.Location = New System.Drawing.Point(517, 103)
        Me.OL4PBback.Name = "OL4PBback"
        Me.OL4PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL4PBback.TabIndex = 839
        '
        'OL3PBback
        '
        Me.OL3PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL3PBback.Location = New System.Drawing.Point(517, 79)
        Me.OL3PBback.Name = "OL3PBback"
        Me.OL3PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL3PBback.TabIndex = 838
        '
        'OL2PBback
        '
        Me.OL2PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL2PBback.Location = New System.Drawing.Point(517, 55)
        Me.OL2PBback.Name = "OL2PBback"
        Me.OL2PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL2PBback.TabIndex = 837
        '
        'OL1PBback
        '
        Me.OL1PBback.BackColor = System.Drawing.Color.LightGray
        Me.OL1PBback.Location = New System.Drawing.Point(517, 31)
        Me.OL1PBback.Name = "OL1PBback"
        Me.OL1PBback.Size = New System.Drawing.Size(5, 19)
        Me.OL1PBback.TabIndex = 836
        '
        'OL8RBback
        '
        Me.OL8RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL8RBback.Location = New System.Drawing.Point(426, 199)
        Me.OL8RBback.Name = "OL8RBback"
        Me.OL8RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL8RBback.TabIndex = 835
        '
        'OL7RBback
        '
        Me.OL7RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL7RBback.Location = New System.Drawing.Point(426, 175)
        Me.OL7RBback.Name = "OL7RBback"
        Me.OL7RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL7RBback.TabIndex = 834
        '
        'OL6RBback
        '
        Me.OL6RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL6RBback.Location = New System.Drawing.Point(426, 151)
        Me.OL6RBback.Name = "OL6RBback"
        Me.OL6RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL6RBback.TabIndex = 833
        '
        'OL5RBback
        '
        Me.OL5RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL5RBback.Location = New System.Drawing.Point(426, 127)
        Me.OL5RBback.Name = "OL5RBback"
        Me.OL5RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL5RBback.TabIndex = 832
        '
        'OL4RBback
        '
        Me.OL4RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL4RBback.Location = New System.Drawing.Point(426, 103)
        Me.OL4RBback.Name = "OL4RBback"
        Me.OL4RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL4RBback.TabIndex = 831
        '
        'OL3RBback
        '
        Me.OL3RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL3RBback.Location = New System.Drawing.Point(426, 79)
        Me.OL3RBback.Name = "OL3RBback"
        Me.OL3RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL3RBback.TabIndex = 830
        '
        'OL2RBback
        '
        Me.OL2RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL2RBback.Location = New System.Drawing.Point(426, 55)
        Me.OL2RBback.Name = "OL2RBback"
        Me.OL2RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL2RBback.TabIndex = 829
        '
        'OL1RBback
        '
        Me.OL1RBback.BackColor = System.Drawing.Color.LightGray
        Me.OL1RBback.Location = New System.Drawing.Point(426, 31)
        Me.OL1RBback.Name = "OL1RBback"
        Me.OL1RBback.Size = New System.Drawing.Size(5, 19)
        Me.OL1RBback.TabIndex = 828
        '
        'OL7passminus
        '
        Me.OL7passminus.Location = New System.Drawing.Point(305, 174)
        Me.OL7passminus.Name = "OL7passminus"
        Me.OL7passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL7passminus.TabIndex = 268
        Me.OL7passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8passminus
        '
        Me.OL8passminus.Location = New System.Drawing.Point(305, 198)
        Me.OL8passminus.Name = "OL8passminus"
        Me.OL8passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL8passminus.TabIndex = 277
        Me.OL8passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL6passminus
        '
        Me.OL6passminus.Location = New System.Drawing.Point(305, 150)
        Me.OL6passminus.Name = "OL6passminus"
        Me.OL6passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL6passminus.TabIndex = 259
        Me.OL6passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL4passminus
        '
        Me.OL4passminus.Location = New System.Drawing.Point(305, 102)
        Me.OL4passminus.Name = "OL4passminus"
        Me.OL4passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL4passminus.TabIndex = 241
        Me.OL4passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL5passminus
        '
        Me.OL5passminus.Location = New System.Drawing.Point(305, 126)
        Me.OL5passminus.Name = "OL5passminus"
        Me.OL5passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL5passminus.TabIndex = 250
        Me.OL5passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL1passminus
        '
        Me.OL1passminus.Location = New System.Drawing.Point(305, 30)
        Me.OL1passminus.Name = "OL1passminus"
        Me.OL1passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL1passminus.TabIndex = 214
        Me.OL1passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL2passminus
        '
        Me.OL2passminus.Location = New System.Drawing.Point(305, 54)
        Me.OL2passminus.Name = "OL2passminus"
        Me.OL2passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL2passminus.TabIndex = 223
        Me.OL2passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL3passminus
        '
        Me.OL3passminus.Location = New System.Drawing.Point(305, 78)
        Me.OL3passminus.Name = "OL3passminus"
        Me.OL3passminus.Size = New System.Drawing.Size(35, 20)
        Me.OL3passminus.TabIndex = 232
        Me.OL3passminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL7runminus
        '
        Me.OL7runminus.Location = New System.Drawing.Point(268, 174)
        Me.OL7runminus.Name = "OL7runminus"
        Me.OL7runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL7runminus.TabIndex = 267
        Me.OL7runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8runminus
        '
        Me.OL8runminus.Location = New System.Drawing.Point(268, 198)
        Me.OL8runminus.Name = "OL8runminus"
        Me.OL8runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL8runminus.TabIndex = 276
        Me.OL8runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL6runminus
        '
        Me.OL6runminus.Location = New System.Drawing.Point(268, 150)
        Me.OL6runminus.Name = "OL6runminus"
        Me.OL6runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL6runminus.TabIndex = 258
        Me.OL6runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL4runminus
        '
        Me.OL4runminus.Location = New System.Drawing.Point(268, 102)
        Me.OL4runminus.Name = "OL4runminus"
        Me.OL4runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL4runminus.TabIndex = 240
        Me.OL4runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL5runminus
        '
        Me.OL5runminus.Location = New System.Drawing.Point(268, 126)
        Me.OL5runminus.Name = "OL5runminus"
        Me.OL5runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL5runminus.TabIndex = 249
        Me.OL5runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL1runminus
        '
        Me.OL1runminus.Location = New System.Drawing.Point(268, 30)
        Me.OL1runminus.Name = "OL1runminus"
        Me.OL1runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL1runminus.TabIndex = 213
        Me.OL1runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL2runminus
        '
        Me.OL2runminus.Location = New System.Drawing.Point(268, 54)
        Me.OL2runminus.Name = "OL2runminus"
        Me.OL2runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL2runminus.TabIndex = 222
        Me.OL2runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL3runminus
        '
        Me.OL3runminus.Location = New System.Drawing.Point(268, 78)
        Me.OL3runminus.Name = "OL3runminus"
        Me.OL3runminus.Size = New System.Drawing.Size(35, 20)
        Me.OL3runminus.TabIndex = 231
        Me.OL3runminus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL7passplus
        '
        Me.OL7passplus.Location = New System.Drawing.Point(227, 174)
        Me.OL7passplus.Name = "OL7passplus"
        Me.OL7passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL7passplus.TabIndex = 266
        Me.OL7passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8passplus
        '
        Me.OL8passplus.Location = New System.Drawing.Point(227, 198)
        Me.OL8passplus.Name = "OL8passplus"
        Me.OL8passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL8passplus.TabIndex = 275
        Me.OL8passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL6passplus
        '
        Me.OL6passplus.Location = New System.Drawing.Point(227, 150)
        Me.OL6passplus.Name = "OL6passplus"
        Me.OL6passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL6passplus.TabIndex = 257
        Me.OL6passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL4passplus
        '
        Me.OL4passplus.Location = New System.Drawing.Point(227, 102)
        Me.OL4passplus.Name = "OL4passplus"
        Me.OL4passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL4passplus.TabIndex = 239
        Me.OL4passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL5passplus
        '
        Me.OL5passplus.Location = New System.Drawing.Point(227, 126)
        Me.OL5passplus.Name = "OL5passplus"
        Me.OL5passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL5passplus.TabIndex = 248
        Me.OL5passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL1passplus
        '
        Me.OL1passplus.Location = New System.Drawing.Point(227, 30)
        Me.OL1passplus.Name = "OL1passplus"
        Me.OL1passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL1passplus.TabIndex = 212
        Me.OL1passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL2passplus
        '
        Me.OL2passplus.Location = New System.Drawing.Point(227, 54)
        Me.OL2passplus.Name = "OL2passplus"
        Me.OL2passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL2passplus.TabIndex = 221
        Me.OL2passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL3passplus
        '
        Me.OL3passplus.Location = New System.Drawing.Point(227, 78)
        Me.OL3passplus.Name = "OL3passplus"
        Me.OL3passplus.Size = New System.Drawing.Size(35, 20)
        Me.OL3passplus.TabIndex = 230
        Me.OL3passplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL7runplus
        '
        Me.OL7runplus.Location = New System.Drawing.Point(190, 174)
        Me.OL7runplus.Name = "OL7runplus"
        Me.OL7runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL7runplus.TabIndex = 265
        Me.OL7runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8runplus
        '
        Me.OL8runplus.Location = New System.Drawing.Point(190, 198)
        Me.OL8runplus.Name = "OL8runplus"
        Me.OL8runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL8runplus.TabIndex = 274
        Me.OL8runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL6runplus
        '
        Me.OL6runplus.Location = New System.Drawing.Point(190, 150)
        Me.OL6runplus.Name = "OL6runplus"
        Me.OL6runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL6runplus.TabIndex = 256
        Me.OL6runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL4runplus
        '
        Me.OL4runplus.Location = New System.Drawing.Point(190, 102)
        Me.OL4runplus.Name = "OL4runplus"
        Me.OL4runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL4runplus.TabIndex = 238
        Me.OL4runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL5runplus
        '
        Me.OL5runplus.Location = New System.Drawing.Point(190, 126)
        Me.OL5runplus.Name = "OL5runplus"
        Me.OL5runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL5runplus.TabIndex = 247
        Me.OL5runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL1runplus
        '
        Me.OL1runplus.Location = New System.Drawing.Point(190, 30)
        Me.OL1runplus.Name = "OL1runplus"
        Me.OL1runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL1runplus.TabIndex = 211
        Me.OL1runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL2runplus
        '
        Me.OL2runplus.Location = New System.Drawing.Point(190, 54)
        Me.OL2runplus.Name = "OL2runplus"
        Me.OL2runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL2runplus.TabIndex = 220
        Me.OL2runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL3runplus
        '
        Me.OL3runplus.Location = New System.Drawing.Point(190, 78)
        Me.OL3runplus.Name = "OL3runplus"
        Me.OL3runplus.Size = New System.Drawing.Size(35, 20)
        Me.OL3runplus.TabIndex = 229
        Me.OL3runplus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(310, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 12)
        Me.Label3.TabIndex = 827
        Me.Label3.Text = "PB-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Location = New System.Drawing.Point(274, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 12)
        Me.Label9.TabIndex = 826
        Me.Label9.Text = "RB-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Location = New System.Drawing.Point(233, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 12)
        Me.Label2.TabIndex = 825
        Me.Label2.Text = "PB+"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(196, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 12)
        Me.Label1.TabIndex = 824
        Me.Label1.Text = "RB+"
        '
        'OL7exp
        '
        Me.OL7exp.Enabled = False
        Me.OL7exp.Location = New System.Drawing.Point(739, 174)
        Me.OL7exp.Name = "OL7exp"
        Me.OL7exp.Size = New System.Drawing.Size(20, 20)
        Me.OL7exp.TabIndex = 272
        Me.OL7exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8exp
        '
        Me.OL8exp.Enabled = False
        Me.OL8exp.Location = New System.Drawing.Point(739, 198)
        Me.OL8exp.Name = "OL8exp"
        Me.OL8exp.Size = New System.Drawing.Size(20, 20)
        Me.OL8exp.TabIndex = 281
        Me.OL8exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL6exp
        '
        Me.OL6exp.Enabled = False
        Me.OL6exp.Location = New System.Drawing.Point(739, 150)
        Me.OL6exp.Name = "OL6exp"
        Me.OL6exp.Size = New System.Drawing.Size(20, 20)
        Me.OL6exp.TabIndex = 263
        Me.OL6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL4exp
        '
        Me.OL4exp.Enabled = False
        Me.OL4exp.Location = New System.Drawing.Point(739, 102)
        Me.OL4exp.Name = "OL4exp"
        Me.OL4exp.Size = New System.Drawing.Size(20, 20)
        Me.OL4exp.TabIndex = 245
        Me.OL4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL5exp
        '
        Me.OL5exp.Enabled = False
        Me.OL5exp.Location = New System.Drawing.Point(739, 126)
        Me.OL5exp.Name = "OL5exp"
        Me.OL5exp.Size = New System.Drawing.Size(20, 20)
        Me.OL5exp.TabIndex = 254
        Me.OL5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label134.Location = New System.Drawing.Point(736, 16)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(26, 12)
        Me.Label134.TabIndex = 818
        Me.Label134.Text = "EXP"
        '
        'OL1exp
        '
        Me.OL1exp.Enabled = False
        Me.OL1exp.Location = New System.Drawing.Point(739, 30)
        Me.OL1exp.Name = "OL1exp"
        Me.OL1exp.Size = New System.Drawing.Size(20, 20)
        Me.OL1exp.TabIndex = 218
        Me.OL1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL2exp
        '
        Me.OL2exp.Enabled = False
        Me.OL2exp.Location = New System.Drawing.Point(739, 54)
        Me.OL2exp.Name = "OL2exp"
        Me.OL2exp.Size = New System.Drawing.Size(20, 20)
        Me.OL2exp.TabIndex = 227
        Me.OL2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL3exp
        '
        Me.OL3exp.Enabled = False
        Me.OL3exp.Location = New System.Drawing.Point(739, 78)
        Me.OL3exp.Name = "OL3exp"
        Me.OL3exp.Size = New System.Drawing.Size(20, 20)
        Me.OL3exp.TabIndex = 236
        Me.OL3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8notes
        '
        Me.OL8notes.Location = New System.Drawing.Point(529, 198)
        Me.OL8notes.Name = "OL8notes"
        Me.OL8notes.Size = New System.Drawing.Size(204, 20)
        Me.OL8notes.TabIndex = 280
        '
        'OL7notes
        '
        Me.OL7notes.Location = New System.Drawing.Point(529, 174)
        Me.OL7notes.Name = "OL7notes"
        Me.OL7notes.Size = New System.Drawing.Size(204, 20)
        Me.OL7notes.TabIndex = 271
        '
        'OL6notes
        '
        Me.OL6notes.Location = New System.Drawing.Point(529, 150)
        Me.OL6notes.Name = "OL6notes"
        Me.OL6notes.Size = New System.Drawing.Size(204, 20)
        Me.OL6notes.TabIndex = 262
        '
        'OL5notes
        '
        Me.OL5notes.Location = New System.Drawing.Point(529, 126)
        Me.OL5notes.Name = "OL5notes"
        Me.OL5notes.Size = New System.Drawing.Size(204, 20)
        Me.OL5notes.TabIndex = 253
        '
        'OL4notes
        '
        Me.OL4notes.Location = New System.Drawing.Point(529, 102)
        Me.OL4notes.Name = "OL4notes"
        Me.OL4notes.Size = New System.Drawing.Size(204, 20)
        Me.OL4notes.TabIndex = 244
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label135.Location = New System.Drawing.Point(541, 16)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(112, 12)
        Me.Label135.TabIndex = 809
        Me.Label135.Text = "Notes for Mouseover"
        '
        'OL3notes
        '
        Me.OL3notes.Location = New System.Drawing.Point(529, 78)
        Me.OL3notes.Name = "OL3notes"
        Me.OL3notes.Size = New System.Drawing.Size(204, 20)
        Me.OL3notes.TabIndex = 235
        '
        'OL2notes
        '
        Me.OL2notes.Location = New System.Drawing.Point(529, 54)
        Me.OL2notes.Name = "OL2notes"
        Me.OL2notes.Size = New System.Drawing.Size(204, 20)
        Me.OL2notes.TabIndex = 226
        '
        'OL1notes
        '
        Me.OL1notes.Location = New System.Drawing.Point(529, 30)
        Me.OL1notes.Name = "OL1notes"
        Me.OL1notes.Size = New System.Drawing.Size(204, 20)
        Me.OL1notes.TabIndex = 217
        '
        'OL8pass
        '
        Me.OL8pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL8pass.Enabled = False
        Me.OL8pass.FormattingEnabled = True
        Me.OL8pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL8pass.Location = New System.Drawing.Point(438, 198)
        Me.OL8pass.Name = "OL8pass"
        Me.OL8pass.Size = New System.Drawing.Size(78, 21)
        Me.OL8pass.TabIndex = 279
        '
        'OL7pass
        '
        Me.OL7pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL7pass.Enabled = False
        Me.OL7pass.FormattingEnabled = True
        Me.OL7pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL7pass.Location = New System.Drawing.Point(438, 174)
        Me.OL7pass.Name = "OL7pass"
        Me.OL7pass.Size = New System.Drawing.Size(78, 21)
        Me.OL7pass.TabIndex = 270
        '
        'OL6pass
        '
        Me.OL6pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL6pass.Enabled = False
        Me.OL6pass.FormattingEnabled = True
        Me.OL6pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL6pass.Location = New System.Drawing.Point(438, 150)
        Me.OL6pass.Name = "OL6pass"
        Me.OL6pass.Size = New System.Drawing.Size(78, 21)
        Me.OL6pass.TabIndex = 261
        '
        'OL5pass
        '
        Me.OL5pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL5pass.Enabled = False
        Me.OL5pass.FormattingEnabled = True
        Me.OL5pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL5pass.Location = New System.Drawing.Point(438, 126)
        Me.OL5pass.Name = "OL5pass"
        Me.OL5pass.Size = New System.Drawing.Size(78, 21)
        Me.OL5pass.TabIndex = 252
        '
        'OL4pass
        '
        Me.OL4pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL4pass.Enabled = False
        Me.OL4pass.FormattingEnabled = True
        Me.OL4pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL4pass.Location = New System.Drawing.Point(438, 102)
        Me.OL4pass.Name = "OL4pass"
        Me.OL4pass.Size = New System.Drawing.Size(78, 21)
        Me.OL4pass.TabIndex = 243
        '
        'OL3pass
        '
        Me.OL3pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL3pass.Enabled = False
        Me.OL3pass.FormattingEnabled = True
        Me.OL3pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL3pass.Location = New System.Drawing.Point(438, 78)
        Me.OL3pass.Name = "OL3pass"
        Me.OL3pass.Size = New System.Drawing.Size(78, 21)
        Me.OL3pass.TabIndex = 234
        '
        'OL2pass
        '
        Me.OL2pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL2pass.Enabled = False
        Me.OL2pass.FormattingEnabled = True
        Me.OL2pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL2pass.Location = New System.Drawing.Point(438, 54)
        Me.OL2pass.Name = "OL2pass"
        Me.OL2pass.Size = New System.Drawing.Size(78, 21)
        Me.OL2pass.TabIndex = 225
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label133.Location = New System.Drawing.Point(441, 16)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(73, 12)
        Me.Label133.TabIndex = 798
        Me.Label133.Text = "PASS BLOCK"
        '
        'OL1pass
        '
        Me.OL1pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL1pass.Enabled = False
        Me.OL1pass.ForeColor = System.Drawing.Color.ForestGreen
        Me.OL1pass.FormattingEnabled = True
        Me.OL1pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL1pass.Location = New System.Drawing.Point(438, 30)
        Me.OL1pass.Name = "OL1pass"
        Me.OL1pass.Size = New System.Drawing.Size(78, 21)
        Me.OL1pass.TabIndex = 216
        '
        'OL8run
        '
        Me.OL8run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL8run.Enabled = False
        Me.OL8run.FormattingEnabled = True
        Me.OL8run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL8run.Location = New System.Drawing.Point(347, 198)
        Me.OL8run.Name = "OL8run"
        Me.OL8run.Size = New System.Drawing.Size(78, 21)
        Me.OL8run.TabIndex = 278
        '
        'OL7run
        '
        Me.OL7run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL7run.Enabled = False
        Me.OL7run.FormattingEnabled = True
        Me.OL7run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL7run.Location = New System.Drawing.Point(347, 174)
        Me.OL7run.Name = "OL7run"
        Me.OL7run.Size = New System.Drawing.Size(78, 21)
        Me.OL7run.TabIndex = 269
        '
        'OL6run
        '
        Me.OL6run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL6run.Enabled = False
        Me.OL6run.FormattingEnabled = True
        Me.OL6run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL6run.Location = New System.Drawing.Point(347, 150)
        Me.OL6run.Name = "OL6run"
        Me.OL6run.Size = New System.Drawing.Size(78, 21)
        Me.OL6run.TabIndex = 260
        '
        'OL5run
        '
        Me.OL5run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL5run.Enabled = False
        Me.OL5run.FormattingEnabled = True
        Me.OL5run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL5run.Location = New System.Drawing.Point(347, 126)
        Me.OL5run.Name = "OL5run"
        Me.OL5run.Size = New System.Drawing.Size(78, 21)
        Me.OL5run.TabIndex = 251
        '
        'OL4run
        '
        Me.OL4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL4run.Enabled = False
        Me.OL4run.FormattingEnabled = True
        Me.OL4run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL4run.Location = New System.Drawing.Point(347, 102)
        Me.OL4run.Name = "OL4run"
        Me.OL4run.Size = New System.Drawing.Size(78, 21)
        Me.OL4run.TabIndex = 242
        '
        'OL3run
        '
        Me.OL3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL3run.Enabled = False
        Me.OL3run.FormattingEnabled = True
        Me.OL3run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL3run.Location = New System.Drawing.Point(347, 78)
        Me.OL3run.Name = "OL3run"
        Me.OL3run.Size = New System.Drawing.Size(78, 21)
        Me.OL3run.TabIndex = 233
        '
        'OL2run
        '
        Me.OL2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL2run.Enabled = False
        Me.OL2run.FormattingEnabled = True
        Me.OL2run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL2run.Location = New System.Drawing.Point(347, 54)
        Me.OL2run.Name = "OL2run"
        Me.OL2run.Size = New System.Drawing.Size(78, 21)
        Me.OL2run.TabIndex = 224
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label132.Location = New System.Drawing.Point(352, 16)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(68, 12)
        Me.Label132.TabIndex = 789
        Me.Label132.Text = "RUN BLOCK"
        '
        'OL1run
        '
        Me.OL1run.BackColor = System.Drawing.Color.Lime
        Me.OL1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL1run.Enabled = False
        Me.OL1run.FormattingEnabled = True
        Me.OL1run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL1run.Location = New System.Drawing.Point(347, 30)
        Me.OL1run.Name = "OL1run"
        Me.OL1run.Size = New System.Drawing.Size(78, 21)
        Me.OL1run.TabIndex = 215
        '
        'OL7name
        '
        Me.OL7name.Enabled = False
        Me.OL7name.Location = New System.Drawing.Point(34, 174)
        Me.OL7name.Name = "OL7name"
        Me.OL7name.Size = New System.Drawing.Size(150, 20)
        Me.OL7name.TabIndex = 264
        '
        'OL8name
        '
        Me.OL8name.Enabled = False
        Me.OL8name.Location = New System.Drawing.Point(34, 198)
        Me.OL8name.Name = "OL8name"
        Me.OL8name.Size = New System.Drawing.Size(150, 20)
        Me.OL8name.TabIndex = 273
        '
        'OL6name
        '
        Me.OL6name.Enabled = False
        Me.OL6name.Location = New System.Drawing.Point(34, 150)
        Me.OL6name.Name = "OL6name"
        Me.OL6name.Size = New System.Drawing.Size(150, 20)
        Me.OL6name.TabIndex = 255
        '
        'OL4name
        '
        Me.OL4name.Enabled = False
        Me.OL4name.Location = New System.Drawing.Point(34, 102)
        Me.OL4name.Name = "OL4name"
        Me.OL4name.Size = New System.Drawing.Size(150, 20)
        Me.OL4name.TabIndex = 237
        '
        'OL5name
        '
        Me.OL5name.Enabled = False
        Me.OL5name.Location = New System.Drawing.Point(34, 126)
        Me.OL5name.Name = "OL5name"
        Me.OL5name.Size = New System.Drawing.Size(150, 20)
        Me.OL5name.TabIndex = 246
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label131.Location = New System.Drawing.Point(32, 15)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(100, 12)
        Me.Label131.TabIndex = 774
        Me.Label131.Text = "Offensive Linemen"
        '
        'OL1name
        '
        Me.OL1name.Enabled = False
        Me.OL1name.Location = New System.Drawing.Point(34, 30)
        Me.OL1name.Name = "OL1name"
        Me.OL1name.Size = New System.Drawing.Size(150, 20)
        Me.OL1name.TabIndex = 210
        '
        'OL2name
        '
        Me.OL2name.Enabled = False
        Me.OL2name.Location = New System.Drawing.Point(34, 54)
        Me.OL2name.Name = "OL2name"
        Me.OL2name.Size = New System.Drawing.Size(150, 20)
        Me.OL2name.TabIndex = 219
        '
        'OL3name
        '
        Me.OL3name.Enabled = False
        Me.OL3name.Location = New System.Drawing.Point(34, 78)
        Me.OL3name.Name = "OL3name"
        Me.OL3name.Size = New System.Drawing.Size(150, 20)
        Me.OL3name.TabIndex = 228
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightSlateGray
        Me.TabPage3.Controls.Add(Me.DL6TFLrating)
        Me.TabPage3.Controls.Add(Me.DL5TFLrating)
        Me.TabPage3.Controls.Add(Me.DL4TFLrating)
        Me.TabPage3.Controls.Add(Me.DL3TFLrating)
        Me.TabPage3.Controls.Add(Me.DL2TFLrating)
        Me.TabPage3.Controls.Add(Me.DL1TFLrating)
        Me.TabPage3.Controls.Add(Me.DL6INTrating)
        Me.TabPage3.Controls.Add(Me.DL5INTrating)
        Me.TabPage3.Controls.Add(Me.DL4INTrating)
        Me.TabPage3.Controls.Add(Me.DL3INTrating)
        Me.TabPage3.Controls.Add(Me.DL2INTrating)
        Me.TabPage3.Controls.Add(Me.DL1INTrating)
        Me.TabPage3.Controls.Add(Me.DL6SKrating)
        Me.TabPage3.Controls.Add(Me.DL5SKrating)
        Me.TabPage3.Controls.Add(Me.DL4SKrating)
        Me.TabPage3.Controls.Add(Me.DL3SKrating)
        Me.TabPage3.Controls.Add(Me.DL2SKrating)
        Me.TabPage3.Controls.Add(Me.DL1SKrating)
        Me.TabPage3.Controls.Add(Me.LB6TFLrating)
        Me.TabPage3.Controls.Add(Me.LB5TFLrating)
        Me.TabPage3.Controls.Add(Me.LB4TFLrating)
        Me.TabPage3.Controls.Add(Me.LB3TFLrating)
        Me.TabPage3.Controls.Add(Me.LB2TFLrating)
        Me.TabPage3.Controls.Add(Me.LB1TFLrating)
        Me.TabPage3.Controls.Add(Me.LB6INTrating)
        Me.TabPage3.Controls.Add(Me.LB5INTrating)
        Me.TabPage3.Controls.Add(Me.LB4INTrating)
        Me.TabPage3.Controls.Add(Me.LB3INTrating)
        Me.TabPage3.Controls.Add(Me.LB2INTrating)
        Me.TabPage3.Controls.Add(Me.LB1INTrating)
        Me.TabPage3.Controls.Add(Me.LB6SKrating)
        Me.TabPage3.Controls.Add(Me.LB5SKrating)
    End Sub

End Class
