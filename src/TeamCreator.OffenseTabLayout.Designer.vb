Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Accent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Accent.Name = "Accent"
        Me.Accent.Size = New System.Drawing.Size(667, 33)
        Me.Accent.TabIndex = 487
        Me.Accent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.LightBlue
        Me.Label221.Location = New System.Drawing.Point(24, 258)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(584, 92)
        Me.Label221.TabIndex = 488
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage2.Controls.Add(Me.CheckBox4)
        Me.TabPage2.Controls.Add(Me.Label116)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.ONamesandStats)
        Me.TabPage2.Controls.Add(Me.OStats)
        Me.TabPage2.Controls.Add(Me.Label104)
        Me.TabPage2.Controls.Add(Me.ONames)
        Me.TabPage2.Controls.Add(Me.Label91)
        Me.TabPage2.Controls.Add(Me.RBcheck5)
        Me.TabPage2.Controls.Add(Me.WRcheck8)
        Me.TabPage2.Controls.Add(Me.WRcheck7)
        Me.TabPage2.Controls.Add(Me.WRcheck6)
        Me.TabPage2.Controls.Add(Me.WRcheck5)
        Me.TabPage2.Controls.Add(Me.WRcheck4)
        Me.TabPage2.Controls.Add(Me.WRcheck3)
        Me.TabPage2.Controls.Add(Me.WRcheck2)
        Me.TabPage2.Controls.Add(Me.WRcheck1)
        Me.TabPage2.Controls.Add(Me.RBcheck4)
        Me.TabPage2.Controls.Add(Me.RBcheck3)
        Me.TabPage2.Controls.Add(Me.RBcheck2)
        Me.TabPage2.Controls.Add(Me.RBcheck1)
        Me.TabPage2.Controls.Add(Me.QBcheck4)
        Me.TabPage2.Controls.Add(Me.QBcheck3)
        Me.TabPage2.Controls.Add(Me.QBcheck2)
        Me.TabPage2.Controls.Add(Me.QBcheck1)
        Me.TabPage2.Controls.Add(Me.TempLabel)
        Me.TabPage2.Controls.Add(Me.WR8PRrating)
        Me.TabPage2.Controls.Add(Me.WR7PRrating)
        Me.TabPage2.Controls.Add(Me.WR6PRrating)
        Me.TabPage2.Controls.Add(Me.WR5PRrating)
        Me.TabPage2.Controls.Add(Me.WR4PRrating)
        Me.TabPage2.Controls.Add(Me.WR3PRrating)
        Me.TabPage2.Controls.Add(Me.WR2PRrating)
        Me.TabPage2.Controls.Add(Me.WR1PRrating)
        Me.TabPage2.Controls.Add(Me.RB5PRrating)
        Me.TabPage2.Controls.Add(Me.RB4PRrating)
        Me.TabPage2.Controls.Add(Me.RB3PRrating)
        Me.TabPage2.Controls.Add(Me.RB2PRrating)
        Me.TabPage2.Controls.Add(Me.RB1PRrating)
        Me.TabPage2.Controls.Add(Me.WR8KRrating)
        Me.TabPage2.Controls.Add(Me.WR7KRrating)
        Me.TabPage2.Controls.Add(Me.WR6KRrating)
        Me.TabPage2.Controls.Add(Me.WR5KRrating)
        Me.TabPage2.Controls.Add(Me.WR4KRrating)
        Me.TabPage2.Controls.Add(Me.WR3KRrating)
        Me.TabPage2.Controls.Add(Me.WR2KRrating)
        Me.TabPage2.Controls.Add(Me.WR1KRrating)
        Me.TabPage2.Controls.Add(Me.RB5KRrating)
        Me.TabPage2.Controls.Add(Me.RB4KRrating)
        Me.TabPage2.Controls.Add(Me.RB3KRrating)
        Me.TabPage2.Controls.Add(Me.RB2KRrating)
        Me.TabPage2.Controls.Add(Me.RB1KRrating)
        Me.TabPage2.Controls.Add(Me.WR8recrating)
        Me.TabPage2.Controls.Add(Me.WR7recrating)
        Me.TabPage2.Controls.Add(Me.WR6recrating)
        Me.TabPage2.Controls.Add(Me.WR5recrating)
        Me.TabPage2.Controls.Add(Me.WR4recrating)
        Me.TabPage2.Controls.Add(Me.WR3recrating)
        Me.TabPage2.Controls.Add(Me.WR2recrating)
        Me.TabPage2.Controls.Add(Me.WR1recrating)
        Me.TabPage2.Controls.Add(Me.RB5recrating)
        Me.TabPage2.Controls.Add(Me.RB4recrating)
        Me.TabPage2.Controls.Add(Me.RB3recrating)
        Me.TabPage2.Controls.Add(Me.RB2recrating)
        Me.TabPage2.Controls.Add(Me.RB1recrating)
        Me.TabPage2.Controls.Add(Me.WR8runrating)
        Me.TabPage2.Controls.Add(Me.WR7runrating)
        Me.TabPage2.Controls.Add(Me.WR6runrating)
        Me.TabPage2.Controls.Add(Me.WR5runrating)
        Me.TabPage2.Controls.Add(Me.WR4runrating)
        Me.TabPage2.Controls.Add(Me.WR3runrating)
        Me.TabPage2.Controls.Add(Me.WR2runrating)
        Me.TabPage2.Controls.Add(Me.WR1runrating)
        Me.TabPage2.Controls.Add(Me.RB5runrating)
        Me.TabPage2.Controls.Add(Me.RB4runrating)
        Me.TabPage2.Controls.Add(Me.RB3runrating)
        Me.TabPage2.Controls.Add(Me.RB2runrating)
        Me.TabPage2.Controls.Add(Me.RB1runrating)
        Me.TabPage2.Controls.Add(Me.QB4runrating)
        Me.TabPage2.Controls.Add(Me.QB4aud)
        Me.TabPage2.Controls.Add(Me.QB4passrating)
        Me.TabPage2.Controls.Add(Me.QB3runrating)
        Me.TabPage2.Controls.Add(Me.QB3aud)
        Me.TabPage2.Controls.Add(Me.QB3passrating)
        Me.TabPage2.Controls.Add(Me.QB2runrating)
        Me.TabPage2.Controls.Add(Me.QB2aud)
        Me.TabPage2.Controls.Add(Me.QB2passrating)
        Me.TabPage2.Controls.Add(Me.QB1runrating)
        Me.TabPage2.Controls.Add(Me.QB1aud)
        Me.TabPage2.Controls.Add(Me.QB1passrating)
        Me.TabPage2.Controls.Add(Me.WR7exp)
        Me.TabPage2.Controls.Add(Me.WR8exp)
        Me.TabPage2.Controls.Add(Me.WR6exp)
        Me.TabPage2.Controls.Add(Me.WR4exp)
        Me.TabPage2.Controls.Add(Me.WR5exp)
        Me.TabPage2.Controls.Add(Me.Label95)
        Me.TabPage2.Controls.Add(Me.WR1exp)
        Me.TabPage2.Controls.Add(Me.WR2exp)
        Me.TabPage2.Controls.Add(Me.WR3exp)
        Me.TabPage2.Controls.Add(Me.RB4exp)
        Me.TabPage2.Controls.Add(Me.RB5exp)
        Me.TabPage2.Controls.Add(Me.Label96)
        Me.TabPage2.Controls.Add(Me.RB1exp)
        Me.TabPage2.Controls.Add(Me.RB2exp)
        Me.TabPage2.Controls.Add(Me.RB3exp)
        Me.TabPage2.Controls.Add(Me.QB4exp)
        Me.TabPage2.Controls.Add(Me.Label94)
        Me.TabPage2.Controls.Add(Me.QB1exp)
        Me.TabPage2.Controls.Add(Me.QB2exp)
        Me.TabPage2.Controls.Add(Me.QB3exp)
        Me.TabPage2.Controls.Add(Me.WR7pr)
        Me.TabPage2.Controls.Add(Me.WR7pryds)
        Me.TabPage2.Controls.Add(Me.WR8pr)
        Me.TabPage2.Controls.Add(Me.WR8pryds)
        Me.TabPage2.Controls.Add(Me.WR7kr)
        Me.TabPage2.Controls.Add(Me.WR7kryds)
        Me.TabPage2.Controls.Add(Me.WR8kr)
        Me.TabPage2.Controls.Add(Me.WR8kryds)
        Me.TabPage2.Controls.Add(Me.WR7rec)
        Me.TabPage2.Controls.Add(Me.WR7yds)
        Me.TabPage2.Controls.Add(Me.WR8rec)
        Me.TabPage2.Controls.Add(Me.WR8yds)
        Me.TabPage2.Controls.Add(Me.WR8style)
        Me.TabPage2.Controls.Add(Me.WR7style)
        Me.TabPage2.Controls.Add(Me.WR7fml)
        Me.TabPage2.Controls.Add(Me.WR8fml)
        Me.TabPage2.Controls.Add(Me.WR8notes)
        Me.TabPage2.Controls.Add(Me.WR7notes)
        Me.TabPage2.Controls.Add(Me.WR7name)
        Me.TabPage2.Controls.Add(Me.WR7car)
        Me.TabPage2.Controls.Add(Me.WR7caryds)
        Me.TabPage2.Controls.Add(Me.WR8name)
        Me.TabPage2.Controls.Add(Me.WR8car)
        Me.TabPage2.Controls.Add(Me.WR8caryds)
        Me.TabPage2.Controls.Add(Me.WR6pr)
        Me.TabPage2.Controls.Add(Me.WR6pryds)
        Me.TabPage2.Controls.Add(Me.WR6kr)
        Me.TabPage2.Controls.Add(Me.WR6kryds)
        Me.TabPage2.Controls.Add(Me.WR6rec)
        Me.TabPage2.Controls.Add(Me.WR6yds)
        Me.TabPage2.Controls.Add(Me.WR6style)
        Me.TabPage2.Controls.Add(Me.WR6fml)
        Me.TabPage2.Controls.Add(Me.WR6notes)
        Me.TabPage2.Controls.Add(Me.WR6name)
        Me.TabPage2.Controls.Add(Me.WR6car)
        Me.TabPage2.Controls.Add(Me.WR6caryds)
        Me.TabPage2.Controls.Add(Me.WR4pr)
        Me.TabPage2.Controls.Add(Me.WR4pryds)
        Me.TabPage2.Controls.Add(Me.WR5pr)
        Me.TabPage2.Controls.Add(Me.WR5pryds)
        Me.TabPage2.Controls.Add(Me.WR4kr)
        Me.TabPage2.Controls.Add(Me.WR4kryds)
        Me.TabPage2.Controls.Add(Me.WR5kr)
        Me.TabPage2.Controls.Add(Me.WR5kryds)
        Me.TabPage2.Controls.Add(Me.WR4rec)
        Me.TabPage2.Controls.Add(Me.WR4yds)
        Me.TabPage2.Controls.Add(Me.WR5rec)
        Me.TabPage2.Controls.Add(Me.WR5yds)
        Me.TabPage2.Controls.Add(Me.WR5style)
        Me.TabPage2.Controls.Add(Me.WR4style)
        Me.TabPage2.Controls.Add(Me.WR4fml)
        Me.TabPage2.Controls.Add(Me.WR5fml)
        Me.TabPage2.Controls.Add(Me.WR5notes)
        Me.TabPage2.Controls.Add(Me.WR4notes)
        Me.TabPage2.Controls.Add(Me.WR4name)
        Me.TabPage2.Controls.Add(Me.WR4car)
        Me.TabPage2.Controls.Add(Me.WR4caryds)
        Me.TabPage2.Controls.Add(Me.WR5name)
        Me.TabPage2.Controls.Add(Me.WR5car)
        Me.TabPage2.Controls.Add(Me.WR5caryds)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.WR1pr)
        Me.TabPage2.Controls.Add(Me.WR1pryds)
        Me.TabPage2.Controls.Add(Me.WR2pr)
        Me.TabPage2.Controls.Add(Me.WR2pryds)
        Me.TabPage2.Controls.Add(Me.WR3pr)
        Me.TabPage2.Controls.Add(Me.WR3pryds)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.WR1kr)
        Me.TabPage2.Controls.Add(Me.WR1kryds)
        Me.TabPage2.Controls.Add(Me.WR2kr)
        Me.TabPage2.Controls.Add(Me.WR2kryds)
        Me.TabPage2.Controls.Add(Me.WR3kr)
        Me.TabPage2.Controls.Add(Me.WR3kryds)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.WR1rec)
        Me.TabPage2.Controls.Add(Me.WR1yds)
        Me.TabPage2.Controls.Add(Me.WR2rec)
        Me.TabPage2.Controls.Add(Me.WR2yds)
        Me.TabPage2.Controls.Add(Me.WR3rec)
        Me.TabPage2.Controls.Add(Me.WR3yds)
        Me.TabPage2.Controls.Add(Me.WR3style)
        Me.TabPage2.Controls.Add(Me.WR2style)
        Me.TabPage2.Controls.Add(Me.Label114)
        Me.TabPage2.Controls.Add(Me.WR1style)
        Me.TabPage2.Controls.Add(Me.Label125)
        Me.TabPage2.Controls.Add(Me.WR1fml)
        Me.TabPage2.Controls.Add(Me.WR2fml)
        Me.TabPage2.Controls.Add(Me.WR3fml)
        Me.TabPage2.Controls.Add(Me.Label126)
        Me.TabPage2.Controls.Add(Me.Label127)
        Me.TabPage2.Controls.Add(Me.Label128)
        Me.TabPage2.Controls.Add(Me.WR3notes)
        Me.TabPage2.Controls.Add(Me.WR2notes)
        Me.TabPage2.Controls.Add(Me.WR1notes)
        Me.TabPage2.Controls.Add(Me.Label129)
        Me.TabPage2.Controls.Add(Me.WR1name)
        Me.TabPage2.Controls.Add(Me.WR1car)
        Me.TabPage2.Controls.Add(Me.WR1caryds)
        Me.TabPage2.Controls.Add(Me.WR2name)
        Me.TabPage2.Controls.Add(Me.WR2car)
        Me.TabPage2.Controls.Add(Me.WR2caryds)
        Me.TabPage2.Controls.Add(Me.WR3name)
        Me.TabPage2.Controls.Add(Me.WR3car)
        Me.TabPage2.Controls.Add(Me.WR3caryds)
        Me.TabPage2.Controls.Add(Me.RB4pr)
        Me.TabPage2.Controls.Add(Me.RB4pryds)
        Me.TabPage2.Controls.Add(Me.RB5pr)
        Me.TabPage2.Controls.Add(Me.RB5pryds)
        Me.TabPage2.Controls.Add(Me.RB4kr)
        Me.TabPage2.Controls.Add(Me.RB4kryds)
        Me.TabPage2.Controls.Add(Me.RB5kr)
        Me.TabPage2.Controls.Add(Me.RB5kryds)
        Me.TabPage2.Controls.Add(Me.RB4rec)
        Me.TabPage2.Controls.Add(Me.RB4ryds)
        Me.TabPage2.Controls.Add(Me.RB5rec)
        Me.TabPage2.Controls.Add(Me.RB5ryds)
        Me.TabPage2.Controls.Add(Me.RB5style)
        Me.TabPage2.Controls.Add(Me.RB4style)
        Me.TabPage2.Controls.Add(Me.RB4fml)
        Me.TabPage2.Controls.Add(Me.RB5fml)
        Me.TabPage2.Controls.Add(Me.RB5notes)
        Me.TabPage2.Controls.Add(Me.RB4notes)
        Me.TabPage2.Controls.Add(Me.RB4name)
        Me.TabPage2.Controls.Add(Me.RB4car)
        Me.TabPage2.Controls.Add(Me.RB4yds)
        Me.TabPage2.Controls.Add(Me.RB5name)
        Me.TabPage2.Controls.Add(Me.RB5car)
        Me.TabPage2.Controls.Add(Me.RB5yds)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.Label124)
        Me.TabPage2.Controls.Add(Me.RB1pr)
        Me.TabPage2.Controls.Add(Me.RB1pryds)
        Me.TabPage2.Controls.Add(Me.RB2pr)
        Me.TabPage2.Controls.Add(Me.RB2pryds)
        Me.TabPage2.Controls.Add(Me.RB3pr)
        Me.TabPage2.Controls.Add(Me.RB3pryds)
        Me.TabPage2.Controls.Add(Me.Label121)
        Me.TabPage2.Controls.Add(Me.Label122)
        Me.TabPage2.Controls.Add(Me.RB1kr)
        Me.TabPage2.Controls.Add(Me.RB1kryds)
        Me.TabPage2.Controls.Add(Me.RB2kr)
        Me.TabPage2.Controls.Add(Me.RB2kryds)
        Me.TabPage2.Controls.Add(Me.RB3kr)
        Me.TabPage2.Controls.Add(Me.RB3kryds)
        Me.TabPage2.Controls.Add(Me.Label113)
        Me.TabPage2.Controls.Add(Me.Label120)
        Me.TabPage2.Controls.Add(Me.RB1rec)
        Me.TabPage2.Controls.Add(Me.RB1ryds)
        Me.TabPage2.Controls.Add(Me.RB2rec)
        Me.TabPage2.Controls.Add(Me.RB2ryds)
        Me.TabPage2.Controls.Add(Me.RB3rec)
        Me.TabPage2.Controls.Add(Me.RB3ryds)
        Me.TabPage2.Controls.Add(Me.RB3style)
        Me.TabPage2.Controls.Add(Me.RB2style)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.RB1style)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.RB1fml)
        Me.TabPage2.Controls.Add(Me.RB2fml)
        Me.TabPage2.Controls.Add(Me.RB3fml)
        Me.TabPage2.Controls.Add(Me.QB4mob)
        Me.TabPage2.Controls.Add(Me.QB3mob)
        Me.TabPage2.Controls.Add(Me.QB3car)
        Me.TabPage2.Controls.Add(Me.QB3caryds)
        Me.TabPage2.Controls.Add(Me.QB4car)
        Me.TabPage2.Controls.Add(Me.QB4caryds)
        Me.TabPage2.Controls.Add(Me.QB4notes)
        Me.TabPage2.Controls.Add(Me.QB3notes)
        Me.TabPage2.Controls.Add(Me.QB3name)
        Me.TabPage2.Controls.Add(Me.QB3comp)
        Me.TabPage2.Controls.Add(Me.QB3att)
        Me.TabPage2.Controls.Add(Me.QB3td)
        Me.TabPage2.Controls.Add(Me.QB3int)
        Me.TabPage2.Controls.Add(Me.QB4name)
        Me.TabPage2.Controls.Add(Me.QB4comp)
        Me.TabPage2.Controls.Add(Me.QB4att)
        Me.TabPage2.Controls.Add(Me.QB4td)
        Me.TabPage2.Controls.Add(Me.QB4int)
        Me.TabPage2.Controls.Add(Me.QB2mob)
        Me.TabPage2.Controls.Add(Me.QB1mob)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.QB1car)
        Me.TabPage2.Controls.Add(Me.QB1caryds)
        Me.TabPage2.Controls.Add(Me.QB2car)
        Me.TabPage2.Controls.Add(Me.QB2caryds)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.RB3notes)
        Me.TabPage2.Controls.Add(Me.RB2notes)
        Me.TabPage2.Controls.Add(Me.RB1notes)
        Me.TabPage2.Controls.Add(Me.QB2notes)
        Me.TabPage2.Controls.Add(Me.QB1notes)
        Me.TabPage2.Controls.Add(Me.QB1name)
        Me.TabPage2.Controls.Add(Me.QB1comp)
        Me.TabPage2.Controls.Add(Me.QB1att)
        Me.TabPage2.Controls.Add(Me.QB1td)
        Me.TabPage2.Controls.Add(Me.QB1int)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.QB2name)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.QB2comp)
        Me.TabPage2.Controls.Add(Me.QB2att)
        Me.TabPage2.Controls.Add(Me.QB2td)
        Me.TabPage2.Controls.Add(Me.QB2int)
        Me.TabPage2.Controls.Add(Me.RB1name)
        Me.TabPage2.Controls.Add(Me.RB1car)
        Me.TabPage2.Controls.Add(Me.RB1yds)
        Me.TabPage2.Controls.Add(Me.RB2name)
        Me.TabPage2.Controls.Add(Me.RB2car)
        Me.TabPage2.Controls.Add(Me.RB2yds)
        Me.TabPage2.Controls.Add(Me.RB3name)
        Me.TabPage2.Controls.Add(Me.RB3car)
        Me.TabPage2.Controls.Add(Me.RB3yds)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "     OFFENSE - I     "
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(153, 494)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox4.TabIndex = 779
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(371, 500)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(360, 15)
        Me.Label116.TabIndex = 778
        Me.Label116.Text = "All negative numbers should be replaced by 0s instead."
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Navy
        Me.Label109.Location = New System.Drawing.Point(816, 39)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(222, 15)
        Me.Label109.TabIndex = 777
        Me.Label109.Text = "CLICK HERE to check/uncheck all"
        '
        'ONamesandStats
        '
        Me.ONamesandStats.Location = New System.Drawing.Point(829, 103)
        Me.ONamesandStats.Margin = New System.Windows.Forms.Padding(4)
        Me.ONamesandStats.Name = "ONamesandStats"
        Me.ONamesandStats.Size = New System.Drawing.Size(205, 28)
        Me.ONamesandStats.TabIndex = 210
        Me.ONamesandStats.Text = "Names and Stats"
        Me.ONamesandStats.UseVisualStyleBackColor = True
        '
        'OStats
        '
        Me.OStats.Location = New System.Drawing.Point(932, 76)
        Me.OStats.Margin = New System.Windows.Forms.Padding(4)
        Me.OStats.Name = "OStats"
        Me.OStats.Size = New System.Drawing.Size(103, 28)
        Me.OStats.TabIndex = 209
        Me.OStats.Text = "Stats"
        Me.OStats.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(860, 59)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(139, 15)
        Me.Label104.TabIndex = 774
        Me.Label104.Text = "Randomize Checked"
        '
        'ONames
        '
        Me.ONames.Location = New System.Drawing.Point(829, 76)
        Me.ONames.Margin = New System.Windows.Forms.Padding(4)
        Me.ONames.Name = "ONames"
        Me.ONames.Size = New System.Drawing.Size(103, 28)
        Me.ONames.TabIndex = 208
        Me.ONames.Text = "Names"
        Me.ONames.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(847, 6)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(161, 30)
        Me.Label91.TabIndex = 772
        Me.Label91.Text = "Rookies: Estimate stats " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Randomize"
        '
        'RBcheck5
        '
        Me.RBcheck5.AutoSize = True
        Me.RBcheck5.Checked = True
        Me.RBcheck5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RBcheck5.Location = New System.Drawing.Point(8, 254)
        Me.RBcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.RBcheck5.Name = "RBcheck5"
        Me.RBcheck5.Size = New System.Drawing.Size(18, 17)
        Me.RBcheck5.TabIndex = 771
        Me.RBcheck5.TabStop = False
        Me.RBcheck5.UseVisualStyleBackColor = True
        '
        'WRcheck8
        '
        Me.WRcheck8.AutoSize = True
        Me.WRcheck8.Checked = True
        Me.WRcheck8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck8.Location = New System.Drawing.Point(8, 478)
        Me.WRcheck8.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck8.Name = "WRcheck8"
        Me.WRcheck8.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck8.TabIndex = 770
        Me.WRcheck8.TabStop = False
        Me.WRcheck8.UseVisualStyleBackColor = True
        '
        'WRcheck7
        '
        Me.WRcheck7.AutoSize = True
        Me.WRcheck7.Checked = True
        Me.WRcheck7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck7.Location = New System.Drawing.Point(8, 453)
        Me.WRcheck7.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck7.Name = "WRcheck7"
        Me.WRcheck7.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck7.TabIndex = 769
        Me.WRcheck7.TabStop = False
        Me.WRcheck7.UseVisualStyleBackColor = True
        '
        'WRcheck6
        '
        Me.WRcheck6.AutoSize = True
        Me.WRcheck6.Checked = True
        Me.WRcheck6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck6.Location = New System.Drawing.Point(8, 426)
        Me.WRcheck6.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck6.Name = "WRcheck6"
        Me.WRcheck6.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck6.TabIndex = 768
        Me.WRcheck6.TabStop = False
        Me.WRcheck6.UseVisualStyleBackColor = True
        '
        'WRcheck5
        '
        Me.WRcheck5.AutoSize = True
        Me.WRcheck5.Checked = True
        Me.WRcheck5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck5.Location = New System.Drawing.Point(8, 401)
        Me.WRcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck5.Name = "WRcheck5"
        Me.WRcheck5.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck5.TabIndex = 767
        Me.WRcheck5.TabStop = False
        Me.WRcheck5.UseVisualStyleBackColor = True
        '
        'WRcheck4
        '
        Me.WRcheck4.AutoSize = True
        Me.WRcheck4.Checked = True
        Me.WRcheck4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck4.Location = New System.Drawing.Point(8, 375)
        Me.WRcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck4.Name = "WRcheck4"
        Me.WRcheck4.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck4.TabIndex = 766
        Me.WRcheck4.TabStop = False
        Me.WRcheck4.UseVisualStyleBackColor = True
        '
        'WRcheck3
        '
        Me.WRcheck3.AutoSize = True
        Me.WRcheck3.Checked = True
        Me.WRcheck3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck3.Location = New System.Drawing.Point(8, 351)
        Me.WRcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck3.Name = "WRcheck3"
        Me.WRcheck3.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck3.TabIndex = 765
        Me.WRcheck3.TabStop = False
        Me.WRcheck3.UseVisualStyleBackColor = True
        '
        'WRcheck2
        '
        Me.WRcheck2.AutoSize = True
        Me.WRcheck2.Checked = True
        Me.WRcheck2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck2.Location = New System.Drawing.Point(8, 324)
        Me.WRcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck2.Name = "WRcheck2"
        Me.WRcheck2.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck2.TabIndex = 764
        Me.WRcheck2.TabStop = False
        Me.WRcheck2.UseVisualStyleBackColor = True
        '
        'WRcheck1
        '
        Me.WRcheck1.AutoSize = True
        Me.WRcheck1.Checked = True
        Me.WRcheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.WRcheck1.Location = New System.Drawing.Point(8, 299)
        Me.WRcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.WRcheck1.Name = "WRcheck1"
        Me.WRcheck1.Size = New System.Drawing.Size(18, 17)
        Me.WRcheck1.TabIndex = 763
        Me.WRcheck1.TabStop = False
        Me.WRcheck1.UseVisualStyleBackColor = True
        '
        'RBcheck4
        '
        Me.RBcheck4.AutoSize = True
        Me.RBcheck4.Checked = True
        Me.RBcheck4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RBcheck4.Location = New System.Drawing.Point(8, 225)
        Me.RBcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.RBcheck4.Name = "RBcheck4"
        Me.RBcheck4.Size = New System.Drawing.Size(18, 17)
        Me.RBcheck4.TabIndex = 762
        Me.RBcheck4.TabStop = False
        Me.RBcheck4.UseVisualStyleBackColor = True
        '
        'RBcheck3
        '
        Me.RBcheck3.AutoSize = True
        Me.RBcheck3.Checked = True
        Me.RBcheck3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RBcheck3.Location = New System.Drawing.Point(8, 201)
        Me.RBcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBcheck3.Name = "RBcheck3"
        Me.RBcheck3.Size = New System.Drawing.Size(18, 17)
        Me.RBcheck3.TabIndex = 761
        Me.RBcheck3.TabStop = False
        Me.RBcheck3.UseVisualStyleBackColor = True
        '
        'RBcheck2
        '
        Me.RBcheck2.AutoSize = True
        Me.RBcheck2.Checked = True
        Me.RBcheck2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RBcheck2.Location = New System.Drawing.Point(8, 174)
        Me.RBcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBcheck2.Name = "RBcheck2"
        Me.RBcheck2.Size = New System.Drawing.Size(18, 17)
        Me.RBcheck2.TabIndex = 760
        Me.RBcheck2.TabStop = False
        Me.RBcheck2.UseVisualStyleBackColor = True
        '
        'RBcheck1
        '
        Me.RBcheck1.AutoSize = True
        Me.RBcheck1.Checked = True
        Me.RBcheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RBcheck1.Location = New System.Drawing.Point(8, 149)
        Me.RBcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBcheck1.Name = "RBcheck1"
        Me.RBcheck1.Size = New System.Drawing.Size(18, 17)
        Me.RBcheck1.TabIndex = 759
        Me.RBcheck1.TabStop = False
        Me.RBcheck1.UseVisualStyleBackColor = True
        '
        'QBcheck4
        '
        Me.QBcheck4.AutoSize = True
        Me.QBcheck4.Checked = True
        Me.QBcheck4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.QBcheck4.Location = New System.Drawing.Point(8, 107)
        Me.QBcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.QBcheck4.Name = "QBcheck4"
        Me.QBcheck4.Size = New System.Drawing.Size(18, 17)
        Me.QBcheck4.TabIndex = 33
        Me.QBcheck4.TabStop = False
        Me.QBcheck4.UseVisualStyleBackColor = True
        '
        'QBcheck3
        '
        Me.QBcheck3.AutoSize = True
        Me.QBcheck3.Checked = True
        Me.QBcheck3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.QBcheck3.Location = New System.Drawing.Point(8, 82)
        Me.QBcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.QBcheck3.Name = "QBcheck3"
        Me.QBcheck3.Size = New System.Drawing.Size(18, 17)
        Me.QBcheck3.TabIndex = 22
        Me.QBcheck3.TabStop = False
        Me.QBcheck3.UseVisualStyleBackColor = True
        '
        'QBcheck2
        '
        Me.QBcheck2.AutoSize = True
        Me.QBcheck2.Checked = True
        Me.QBcheck2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.QBcheck2.Location = New System.Drawing.Point(8, 55)
        Me.QBcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.QBcheck2.Name = "QBcheck2"
        Me.QBcheck2.Size = New System.Drawing.Size(18, 17)
        Me.QBcheck2.TabIndex = 11
        Me.QBcheck2.TabStop = False
        Me.QBcheck2.UseVisualStyleBackColor = True
        '
        'QBcheck1
        '
        Me.QBcheck1.AutoSize = True
        Me.QBcheck1.Checked = True
        Me.QBcheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.QBcheck1.Location = New System.Drawing.Point(8, 31)
        Me.QBcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.QBcheck1.Name = "QBcheck1"
        Me.QBcheck1.Size = New System.Drawing.Size(18, 17)
        Me.QBcheck1.TabIndex = 0
        Me.QBcheck1.TabStop = False
        Me.QBcheck1.UseVisualStyleBackColor = True
        '
        'TempLabel
        '
        Me.TempLabel.AutoSize = True
        Me.TempLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempLabel.Location = New System.Drawing.Point(4, 500)
        Me.TempLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TempLabel.Name = "TempLabel"
        Me.TempLabel.Size = New System.Drawing.Size(93, 15)
        Me.TempLabel.TabIndex = 754
        Me.TempLabel.Text = "Do not delete"
        Me.TempLabel.Visible = False
        '
        'WR8PRrating
        '
        Me.WR8PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR8PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR8PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR8PRrating.ForeColor = System.Drawing.Color.White
        Me.WR8PRrating.Location = New System.Drawing.Point(777, 475)
        Me.WR8PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR8PRrating.Name = "WR8PRrating"
        Me.WR8PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR8PRrating.TabIndex = 753
        Me.WR8PRrating.Text = "70"
        Me.WR8PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR7PRrating
        '
        Me.WR7PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR7PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR7PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR7PRrating.ForeColor = System.Drawing.Color.White
        Me.WR7PRrating.Location = New System.Drawing.Point(777, 449)
        Me.WR7PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR7PRrating.Name = "WR7PRrating"
        Me.WR7PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR7PRrating.TabIndex = 752
        Me.WR7PRrating.Text = "70"
        Me.WR7PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR6PRrating
        '
        Me.WR6PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR6PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR6PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR6PRrating.ForeColor = System.Drawing.Color.White
        Me.WR6PRrating.Location = New System.Drawing.Point(777, 423)
        Me.WR6PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR6PRrating.Name = "WR6PRrating"
        Me.WR6PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR6PRrating.TabIndex = 751
        Me.WR6PRrating.Text = "70"
        Me.WR6PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR5PRrating
        '
        Me.WR5PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR5PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR5PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR5PRrating.ForeColor = System.Drawing.Color.White
        Me.WR5PRrating.Location = New System.Drawing.Point(777, 398)
        Me.WR5PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR5PRrating.Name = "WR5PRrating"
        Me.WR5PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR5PRrating.TabIndex = 750
        Me.WR5PRrating.Text = "70"
        Me.WR5PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR4PRrating
        '
        Me.WR4PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR4PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR4PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR4PRrating.ForeColor = System.Drawing.Color.White
        Me.WR4PRrating.Location = New System.Drawing.Point(777, 372)
        Me.WR4PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR4PRrating.Name = "WR4PRrating"
        Me.WR4PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR4PRrating.TabIndex = 749
        Me.WR4PRrating.Text = "70"
        Me.WR4PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR3PRrating
        '
        Me.WR3PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR3PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR3PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR3PRrating.ForeColor = System.Drawing.Color.White
        Me.WR3PRrating.Location = New System.Drawing.Point(777, 346)
        Me.WR3PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR3PRrating.Name = "WR3PRrating"
        Me.WR3PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR3PRrating.TabIndex = 748
        Me.WR3PRrating.Text = "70"
        Me.WR3PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR2PRrating
        '
        Me.WR2PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR2PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR2PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR2PRrating.ForeColor = System.Drawing.Color.White
        Me.WR2PRrating.Location = New System.Drawing.Point(777, 320)
        Me.WR2PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR2PRrating.Name = "WR2PRrating"
        Me.WR2PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR2PRrating.TabIndex = 747
        Me.WR2PRrating.Text = "70"
        Me.WR2PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR1PRrating
        '
        Me.WR1PRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR1PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR1PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR1PRrating.ForeColor = System.Drawing.Color.White
        Me.WR1PRrating.Location = New System.Drawing.Point(777, 294)
        Me.WR1PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR1PRrating.Name = "WR1PRrating"
        Me.WR1PRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR1PRrating.TabIndex = 746
        Me.WR1PRrating.Text = "70"
        Me.WR1PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB5PRrating
        '
        Me.RB5PRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB5PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB5PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB5PRrating.ForeColor = System.Drawing.Color.White
        Me.RB5PRrating.Location = New System.Drawing.Point(777, 250)
        Me.RB5PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB5PRrating.Name = "RB5PRrating"
        Me.RB5PRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB5PRrating.TabIndex = 745
        Me.RB5PRrating.Text = "70"
        Me.RB5PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB4PRrating
        '
        Me.RB4PRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB4PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB4PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB4PRrating.ForeColor = System.Drawing.Color.White
        Me.RB4PRrating.Location = New System.Drawing.Point(777, 224)
        Me.RB4PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB4PRrating.Name = "RB4PRrating"
        Me.RB4PRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB4PRrating.TabIndex = 744
        Me.RB4PRrating.Text = "70"
        Me.RB4PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB3PRrating
        '
        Me.RB3PRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB3PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB3PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB3PRrating.ForeColor = System.Drawing.Color.White
        Me.RB3PRrating.Location = New System.Drawing.Point(777, 198)
        Me.RB3PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB3PRrating.Name = "RB3PRrating"
        Me.RB3PRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB3PRrating.TabIndex = 743
        Me.RB3PRrating.Text = "70"
        Me.RB3PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB2PRrating
        '
        Me.RB2PRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB2PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB2PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2PRrating.ForeColor = System.Drawing.Color.White
        Me.RB2PRrating.Location = New System.Drawing.Point(777, 172)
        Me.RB2PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB2PRrating.Name = "RB2PRrating"
        Me.RB2PRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB2PRrating.TabIndex = 742
        Me.RB2PRrating.Text = "70"
        Me.RB2PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB1PRrating
        '
        Me.RB1PRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB1PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB1PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB1PRrating.ForeColor = System.Drawing.Color.White
        Me.RB1PRrating.Location = New System.Drawing.Point(777, 146)
        Me.RB1PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB1PRrating.Name = "RB1PRrating"
        Me.RB1PRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB1PRrating.TabIndex = 741
        Me.RB1PRrating.Text = "70"
        Me.RB1PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR8KRrating
        '
        Me.WR8KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR8KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR8KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR8KRrating.ForeColor = System.Drawing.Color.White
        Me.WR8KRrating.Location = New System.Drawing.Point(676, 475)
        Me.WR8KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR8KRrating.Name = "WR8KRrating"
        Me.WR8KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR8KRrating.TabIndex = 740
        Me.WR8KRrating.Text = "70"
        Me.WR8KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR7KRrating
        '
        Me.WR7KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR7KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR7KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR7KRrating.ForeColor = System.Drawing.Color.White
        Me.WR7KRrating.Location = New System.Drawing.Point(676, 449)
        Me.WR7KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR7KRrating.Name = "WR7KRrating"
        Me.WR7KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR7KRrating.TabIndex = 739
        Me.WR7KRrating.Text = "70"
        Me.WR7KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR6KRrating
        '
        Me.WR6KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR6KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR6KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR6KRrating.ForeColor = System.Drawing.Color.White
        Me.WR6KRrating.Location = New System.Drawing.Point(676, 423)
        Me.WR6KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR6KRrating.Name = "WR6KRrating"
        Me.WR6KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR6KRrating.TabIndex = 738
        Me.WR6KRrating.Text = "70"
        Me.WR6KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR5KRrating
        '
        Me.WR5KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR5KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR5KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR5KRrating.ForeColor = System.Drawing.Color.White
        Me.WR5KRrating.Location = New System.Drawing.Point(676, 398)
        Me.WR5KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR5KRrating.Name = "WR5KRrating"
        Me.WR5KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR5KRrating.TabIndex = 737
        Me.WR5KRrating.Text = "70"
        Me.WR5KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR4KRrating
        '
        Me.WR4KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR4KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR4KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR4KRrating.ForeColor = System.Drawing.Color.White
        Me.WR4KRrating.Location = New System.Drawing.Point(676, 372)
        Me.WR4KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR4KRrating.Name = "WR4KRrating"
        Me.WR4KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR4KRrating.TabIndex = 736
        Me.WR4KRrating.Text = "70"
        Me.WR4KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR3KRrating
        '
        Me.WR3KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR3KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR3KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR3KRrating.ForeColor = System.Drawing.Color.White
        Me.WR3KRrating.Location = New System.Drawing.Point(676, 346)
        Me.WR3KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR3KRrating.Name = "WR3KRrating"
        Me.WR3KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR3KRrating.TabIndex = 735
        Me.WR3KRrating.Text = "70"
        Me.WR3KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR2KRrating
        '
        Me.WR2KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR2KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR2KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR2KRrating.ForeColor = System.Drawing.Color.White
        Me.WR2KRrating.Location = New System.Drawing.Point(676, 320)
        Me.WR2KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR2KRrating.Name = "WR2KRrating"
        Me.WR2KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR2KRrating.TabIndex = 734
        Me.WR2KRrating.Text = "70"
        Me.WR2KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR1KRrating
        '
        Me.WR1KRrating.BackColor = System.Drawing.Color.Crimson
        Me.WR1KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR1KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR1KRrating.ForeColor = System.Drawing.Color.White
        Me.WR1KRrating.Location = New System.Drawing.Point(676, 294)
        Me.WR1KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR1KRrating.Name = "WR1KRrating"
        Me.WR1KRrating.Size = New System.Drawing.Size(34, 24)
        Me.WR1KRrating.TabIndex = 733
        Me.WR1KRrating.Text = "70"
        Me.WR1KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB5KRrating
        '
        Me.RB5KRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB5KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB5KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB5KRrating.ForeColor = System.Drawing.Color.White
        Me.RB5KRrating.Location = New System.Drawing.Point(676, 250)
        Me.RB5KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB5KRrating.Name = "RB5KRrating"
        Me.RB5KRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB5KRrating.TabIndex = 732
        Me.RB5KRrating.Text = "70"
        Me.RB5KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB4KRrating
        '
        Me.RB4KRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB4KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB4KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB4KRrating.ForeColor = System.Drawing.Color.White
        Me.RB4KRrating.Location = New System.Drawing.Point(676, 224)
        Me.RB4KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB4KRrating.Name = "RB4KRrating"
        Me.RB4KRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB4KRrating.TabIndex = 731
        Me.RB4KRrating.Text = "70"
        Me.RB4KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB3KRrating
        '
        Me.RB3KRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB3KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB3KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB3KRrating.ForeColor = System.Drawing.Color.White
        Me.RB3KRrating.Location = New System.Drawing.Point(676, 198)
        Me.RB3KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB3KRrating.Name = "RB3KRrating"
        Me.RB3KRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB3KRrating.TabIndex = 730
        Me.RB3KRrating.Text = "70"
        Me.RB3KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB2KRrating
        '
        Me.RB2KRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB2KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB2KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2KRrating.ForeColor = System.Drawing.Color.White
        Me.RB2KRrating.Location = New System.Drawing.Point(676, 172)
        Me.RB2KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB2KRrating.Name = "RB2KRrating"
        Me.RB2KRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB2KRrating.TabIndex = 729
        Me.RB2KRrating.Text = "70"
        Me.RB2KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB1KRrating
        '
        Me.RB1KRrating.BackColor = System.Drawing.Color.Crimson
        Me.RB1KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB1KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB1KRrating.ForeColor = System.Drawing.Color.White
        Me.RB1KRrating.Location = New System.Drawing.Point(676, 146)
        Me.RB1KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB1KRrating.Name = "RB1KRrating"
        Me.RB1KRrating.Size = New System.Drawing.Size(34, 24)
        Me.RB1KRrating.TabIndex = 728
        Me.RB1KRrating.Text = "70"
        Me.RB1KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR8recrating
        '
        Me.WR8recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR8recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR8recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR8recrating.ForeColor = System.Drawing.Color.White
        Me.WR8recrating.Location = New System.Drawing.Point(567, 475)
        Me.WR8recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR8recrating.Name = "WR8recrating"
        Me.WR8recrating.Size = New System.Drawing.Size(34, 24)
        Me.WR8recrating.TabIndex = 727
        Me.WR8recrating.Text = "70"
        Me.WR8recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR7recrating
        '
        Me.WR7recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR7recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR7recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR7recrating.ForeColor = System.Drawing.Color.White
        Me.WR7recrating.Location = New System.Drawing.Point(567, 449)
        Me.WR7recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR7recrating.Name = "WR7recrating"
        Me.WR7recrating.Size = New System.Drawing.Size(34, 24)
        Me.WR7recrating.TabIndex = 726
        Me.WR7recrating.Text = "70"
        Me.WR7recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR6recrating
        '
        Me.WR6recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR6recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR6recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR6recrating.ForeColor = System.Drawing.Color.White
        Me.WR6recrating.Location = New System.Drawing.Point(567, 423)
        Me.WR6recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR6recrating.Name = "WR6recrating"
        Me.WR6recrating.Size = New System.Drawing.Size(34, 24)
        Me.WR6recrating.TabIndex = 725
        Me.WR6recrating.Text = "70"
        Me.WR6recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR5recrating
        '
        Me.WR5recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR5recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
