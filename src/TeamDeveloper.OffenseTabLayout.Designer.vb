Partial Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label5.Size = New System.Drawing.Size(80, 12)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "Running Backs"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Location = New System.Drawing.Point(22, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 12)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "K / P / KO Specialists"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Location = New System.Drawing.Point(22, 214)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 12)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Kick / Punt Returners"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Location = New System.Drawing.Point(24, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(138, 12)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Linebackers (all locations)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Location = New System.Drawing.Point(24, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 12)
        Me.Label13.TabIndex = 104
        Me.Label13.Text = "Defensive Backs (CB/S)"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(-4, -1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(803, 447)
        Me.TabControl1.TabIndex = 105
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSlateGray
        Me.TabPage2.Controls.Add(Me.teamtitle)
        Me.TabPage2.Controls.Add(Me.Label116)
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
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(795, 418)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "     OFFENSE - I     "
        '
        'teamtitle
        '
        Me.teamtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teamtitle.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.teamtitle.Location = New System.Drawing.Point(624, 36)
        Me.teamtitle.Name = "teamtitle"
        Me.teamtitle.Size = New System.Drawing.Size(158, 25)
        Me.teamtitle.TabIndex = 779
        Me.teamtitle.Text = "Notes for Mouseover"
        Me.teamtitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label116.Location = New System.Drawing.Point(278, 406)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(283, 12)
        Me.Label116.TabIndex = 778
        Me.Label116.Text = "All negative numbers should be replaced by 0s instead."
        '
        'TempLabel
        '
        Me.TempLabel.AutoSize = True
        Me.TempLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempLabel.Location = New System.Drawing.Point(3, 406)
        Me.TempLabel.Name = "TempLabel"
        Me.TempLabel.Size = New System.Drawing.Size(72, 12)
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
        Me.WR8PRrating.Location = New System.Drawing.Point(583, 386)
        Me.WR8PRrating.Name = "WR8PRrating"
        Me.WR8PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR7PRrating.Location = New System.Drawing.Point(583, 365)
        Me.WR7PRrating.Name = "WR7PRrating"
        Me.WR7PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR6PRrating.Location = New System.Drawing.Point(583, 344)
        Me.WR6PRrating.Name = "WR6PRrating"
        Me.WR6PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR5PRrating.Location = New System.Drawing.Point(583, 323)
        Me.WR5PRrating.Name = "WR5PRrating"
        Me.WR5PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR4PRrating.Location = New System.Drawing.Point(583, 302)
        Me.WR4PRrating.Name = "WR4PRrating"
        Me.WR4PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR3PRrating.Location = New System.Drawing.Point(583, 281)
        Me.WR3PRrating.Name = "WR3PRrating"
        Me.WR3PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR2PRrating.Location = New System.Drawing.Point(583, 260)
        Me.WR2PRrating.Name = "WR2PRrating"
        Me.WR2PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR1PRrating.Location = New System.Drawing.Point(583, 239)
        Me.WR1PRrating.Name = "WR1PRrating"
        Me.WR1PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB5PRrating.Location = New System.Drawing.Point(583, 203)
        Me.RB5PRrating.Name = "RB5PRrating"
        Me.RB5PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB4PRrating.Location = New System.Drawing.Point(583, 182)
        Me.RB4PRrating.Name = "RB4PRrating"
        Me.RB4PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB3PRrating.Location = New System.Drawing.Point(583, 161)
        Me.RB3PRrating.Name = "RB3PRrating"
        Me.RB3PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB2PRrating.Location = New System.Drawing.Point(583, 140)
        Me.RB2PRrating.Name = "RB2PRrating"
        Me.RB2PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB1PRrating.Location = New System.Drawing.Point(583, 119)
        Me.RB1PRrating.Name = "RB1PRrating"
        Me.RB1PRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR8KRrating.Location = New System.Drawing.Point(507, 386)
        Me.WR8KRrating.Name = "WR8KRrating"
        Me.WR8KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR7KRrating.Location = New System.Drawing.Point(507, 365)
        Me.WR7KRrating.Name = "WR7KRrating"
        Me.WR7KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR6KRrating.Location = New System.Drawing.Point(507, 344)
        Me.WR6KRrating.Name = "WR6KRrating"
        Me.WR6KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR5KRrating.Location = New System.Drawing.Point(507, 323)
        Me.WR5KRrating.Name = "WR5KRrating"
        Me.WR5KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR4KRrating.Location = New System.Drawing.Point(507, 302)
        Me.WR4KRrating.Name = "WR4KRrating"
        Me.WR4KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR3KRrating.Location = New System.Drawing.Point(507, 281)
        Me.WR3KRrating.Name = "WR3KRrating"
        Me.WR3KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR2KRrating.Location = New System.Drawing.Point(507, 260)
        Me.WR2KRrating.Name = "WR2KRrating"
        Me.WR2KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR1KRrating.Location = New System.Drawing.Point(507, 239)
        Me.WR1KRrating.Name = "WR1KRrating"
        Me.WR1KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB5KRrating.Location = New System.Drawing.Point(507, 203)
        Me.RB5KRrating.Name = "RB5KRrating"
        Me.RB5KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB4KRrating.Location = New System.Drawing.Point(507, 182)
        Me.RB4KRrating.Name = "RB4KRrating"
        Me.RB4KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB3KRrating.Location = New System.Drawing.Point(507, 161)
        Me.RB3KRrating.Name = "RB3KRrating"
        Me.RB3KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB2KRrating.Location = New System.Drawing.Point(507, 140)
        Me.RB2KRrating.Name = "RB2KRrating"
        Me.RB2KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.RB1KRrating.Location = New System.Drawing.Point(507, 119)
        Me.RB1KRrating.Name = "RB1KRrating"
        Me.RB1KRrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR8recrating.Location = New System.Drawing.Point(425, 386)
        Me.WR8recrating.Name = "WR8recrating"
        Me.WR8recrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR7recrating.Location = New System.Drawing.Point(425, 365)
        Me.WR7recrating.Name = "WR7recrating"
        Me.WR7recrating.Size = New System.Drawing.Size(26, 20)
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
        Me.WR6recrating.Location = New System.Drawing.Point(425, 344)
        Me.WR6recrating.Name = "WR6recrating"
        Me.WR6recrating.Size = New System.Drawing.Size(26, 20)
        Me.WR6recrating.TabIndex = 725
        Me.WR6recrating.Text = "70"
        Me.WR6recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR5recrating
        '
        Me.WR5recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR5recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR5recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR5recrating.ForeColor = System.Drawing.Color.White
        Me.WR5recrating.Location = New System.Drawing.Point(425, 323)
        Me.WR5recrating.Name = "WR5recrating"
        Me.WR5recrating.Size = New System.Drawing.Size(26, 20)
        Me.WR5recrating.TabIndex = 724
        Me.WR5recrating.Text = "70"
        Me.WR5recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR4recrating
        '
        Me.WR4recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR4recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR4recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR4recrating.ForeColor = System.Drawing.Color.White
        Me.WR4recrating.Location = New System.Drawing.Point(425, 302)
        Me.WR4recrating.Name = "WR4recrating"
        Me.WR4recrating.Size = New System.Drawing.Size(26, 20)
        Me.WR4recrating.TabIndex = 723
        Me.WR4recrating.Text = "70"
        Me.WR4recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR3recrating
        '
        Me.WR3recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR3recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR3recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR3recrating.ForeColor = System.Drawing.Color.White
        Me.WR3recrating.Location = New System.Drawing.Point(425, 281)
        Me.WR3recrating.Name = "WR3recrating"
        Me.WR3recrating.Size = New System.Drawing.Size(26, 20)
        Me.WR3recrating.TabIndex = 722
        Me.WR3recrating.Text = "70"
        Me.WR3recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR2recrating
        '
        Me.WR2recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR2recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR2recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR2recrating.ForeColor = System.Drawing.Color.White
        Me.WR2recrating.Location = New System.Drawing.Point(425, 260)
        Me.WR2recrating.Name = "WR2recrating"
        Me.WR2recrating.Size = New System.Drawing.Size(26, 20)
        Me.WR2recrating.TabIndex = 721
        Me.WR2recrating.Text = "70"
        Me.WR2recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR1recrating
        '
        Me.WR1recrating.BackColor = System.Drawing.Color.Crimson
        Me.WR1recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR1recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR1recrating.ForeColor = System.Drawing.Color.White
        Me.WR1recrating.Location = New System.Drawing.Point(425, 239)
        Me.WR1recrating.Name = "WR1recrating"
        Me.WR1recrating.Size = New System.Drawing.Size(26, 20)
        Me.WR1recrating.TabIndex = 720
        Me.WR1recrating.Text = "70"
        Me.WR1recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB5recrating
        '
        Me.RB5recrating.BackColor = System.Drawing.Color.Crimson
        Me.RB5recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB5recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB5recrating.ForeColor = System.Drawing.Color.White
        Me.RB5recrating.Location = New System.Drawing.Point(425, 203)
        Me.RB5recrating.Name = "RB5recrating"
        Me.RB5recrating.Size = New System.Drawing.Size(26, 20)
        Me.RB5recrating.TabIndex = 719
        Me.RB5recrating.Text = "70"
        Me.RB5recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB4recrating
        '
        Me.RB4recrating.BackColor = System.Drawing.Color.Crimson
        Me.RB4recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB4recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB4recrating.ForeColor = System.Drawing.Color.White
        Me.RB4recrating.Location = New System.Drawing.Point(425, 182)
        Me.RB4recrating.Name = "RB4recrating"
        Me.RB4recrating.Size = New System.Drawing.Size(26, 20)
        Me.RB4recrating.TabIndex = 718
        Me.RB4recrating.Text = "70"
        Me.RB4recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB3recrating
        '
        Me.RB3recrating.BackColor = System.Drawing.Color.Crimson
        Me.RB3recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB3recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB3recrating.ForeColor = System.Drawing.Color.White
        Me.RB3recrating.Location = New System.Drawing.Point(425, 161)
        Me.RB3recrating.Name = "RB3recrating"
        Me.RB3recrating.Size = New System.Drawing.Size(26, 20)
        Me.RB3recrating.TabIndex = 717
        Me.RB3recrating.Text = "70"
        Me.RB3recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB2recrating
        '
        Me.RB2recrating.BackColor = System.Drawing.Color.Crimson
        Me.RB2recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB2recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2recrating.ForeColor = System.Drawing.Color.White
        Me.RB2recrating.Location = New System.Drawing.Point(425, 140)
        Me.RB2recrating.Name = "RB2recrating"
        Me.RB2recrating.Size = New System.Drawing.Size(26, 20)
        Me.RB2recrating.TabIndex = 716
        Me.RB2recrating.Text = "70"
        Me.RB2recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB1recrating
        '
        Me.RB1recrating.BackColor = System.Drawing.Color.Crimson
        Me.RB1recrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB1recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB1recrating.ForeColor = System.Drawing.Color.White
        Me.RB1recrating.Location = New System.Drawing.Point(425, 119)
        Me.RB1recrating.Name = "RB1recrating"
        Me.RB1recrating.Size = New System.Drawing.Size(26, 20)
        Me.RB1recrating.TabIndex = 715
        Me.RB1recrating.Text = "70"
        Me.RB1recrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR8runrating
        '
        Me.WR8runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR8runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR8runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR8runrating.ForeColor = System.Drawing.Color.White
        Me.WR8runrating.Location = New System.Drawing.Point(258, 385)
        Me.WR8runrating.Name = "WR8runrating"
        Me.WR8runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR8runrating.TabIndex = 714
        Me.WR8runrating.Text = "70"
        Me.WR8runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR7runrating
        '
        Me.WR7runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR7runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR7runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR7runrating.ForeColor = System.Drawing.Color.White
        Me.WR7runrating.Location = New System.Drawing.Point(258, 364)
        Me.WR7runrating.Name = "WR7runrating"
        Me.WR7runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR7runrating.TabIndex = 713
        Me.WR7runrating.Text = "70"
        Me.WR7runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR6runrating
        '
        Me.WR6runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR6runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR6runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR6runrating.ForeColor = System.Drawing.Color.White
        Me.WR6runrating.Location = New System.Drawing.Point(258, 343)
        Me.WR6runrating.Name = "WR6runrating"
        Me.WR6runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR6runrating.TabIndex = 712
        Me.WR6runrating.Text = "70"
        Me.WR6runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR5runrating
        '
        Me.WR5runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR5runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR5runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR5runrating.ForeColor = System.Drawing.Color.White
        Me.WR5runrating.Location = New System.Drawing.Point(258, 322)
        Me.WR5runrating.Name = "WR5runrating"
        Me.WR5runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR5runrating.TabIndex = 711
        Me.WR5runrating.Text = "70"
        Me.WR5runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR4runrating
        '
        Me.WR4runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR4runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR4runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR4runrating.ForeColor = System.Drawing.Color.White
        Me.WR4runrating.Location = New System.Drawing.Point(258, 301)
        Me.WR4runrating.Name = "WR4runrating"
        Me.WR4runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR4runrating.TabIndex = 710
        Me.WR4runrating.Text = "70"
        Me.WR4runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR3runrating
        '
        Me.WR3runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR3runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR3runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR3runrating.ForeColor = System.Drawing.Color.White
        Me.WR3runrating.Location = New System.Drawing.Point(258, 280)
        Me.WR3runrating.Name = "WR3runrating"
        Me.WR3runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR3runrating.TabIndex = 709
        Me.WR3runrating.Text = "70"
        Me.WR3runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR2runrating
        '
        Me.WR2runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR2runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR2runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR2runrating.ForeColor = System.Drawing.Color.White
        Me.WR2runrating.Location = New System.Drawing.Point(258, 259)
        Me.WR2runrating.Name = "WR2runrating"
        Me.WR2runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR2runrating.TabIndex = 708
        Me.WR2runrating.Text = "70"
        Me.WR2runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR1runrating
        '
        Me.WR1runrating.BackColor = System.Drawing.Color.Crimson
        Me.WR1runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WR1runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR1runrating.ForeColor = System.Drawing.Color.White
        Me.WR1runrating.Location = New System.Drawing.Point(258, 238)
        Me.WR1runrating.Name = "WR1runrating"
        Me.WR1runrating.Size = New System.Drawing.Size(26, 20)
        Me.WR1runrating.TabIndex = 707
        Me.WR1runrating.Text = "70"
        Me.WR1runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB5runrating
        '
        Me.RB5runrating.BackColor = System.Drawing.Color.Crimson
        Me.RB5runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB5runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB5runrating.ForeColor = System.Drawing.Color.White
        Me.RB5runrating.Location = New System.Drawing.Point(258, 202)
        Me.RB5runrating.Name = "RB5runrating"
        Me.RB5runrating.Size = New System.Drawing.Size(26, 20)
        Me.RB5runrating.TabIndex = 706
        Me.RB5runrating.Text = "70"
    End Sub 'InitializeComponentPart2
End Class
