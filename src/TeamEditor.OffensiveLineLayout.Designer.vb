Partial Class TeamEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TeamEditor))
        Me.WR1fml.Size = New System.Drawing.Size(25, 22)
        Me.WR1fml.TabIndex = 90
        Me.WR1fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WR2fml.Location = New System.Drawing.Point(356, 319)
        Me.WR2fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2fml.Name = "WR2fml"
        Me.WR2fml.Size = New System.Drawing.Size(25, 22)
        Me.WR2fml.TabIndex = 101
        Me.WR2fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WR3fml.Location = New System.Drawing.Point(356, 345)
        Me.WR3fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3fml.Name = "WR3fml"
        Me.WR3fml.Size = New System.Drawing.Size(25, 22)
        Me.WR3fml.TabIndex = 112
        Me.WR3fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(833, 276)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(139, 15)
        Me.Label126.TabIndex = 577
        Me.Label126.Text = "Notes for Mouseover"
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(231, 276)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(34, 15)
        Me.Label128.TabIndex = 575
        Me.Label128.Text = "CAR"
        Me.WR3notes.Location = New System.Drawing.Point(817, 345)
        Me.WR3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3notes.Name = "WR3notes"
        Me.WR3notes.Size = New System.Drawing.Size(209, 22)
        Me.WR3notes.TabIndex = 118
        Me.WR2notes.Location = New System.Drawing.Point(817, 319)
        Me.WR2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2notes.Name = "WR2notes"
        Me.WR2notes.Size = New System.Drawing.Size(209, 22)
        Me.WR2notes.TabIndex = 107
        Me.WR1notes.Location = New System.Drawing.Point(817, 293)
        Me.WR1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1notes.Name = "WR1notes"
        Me.WR1notes.Size = New System.Drawing.Size(209, 22)
        Me.WR1notes.TabIndex = 96
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(28, 274)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(150, 15)
        Me.Label129.TabIndex = 574
        Me.Label129.Text = "Receivers / Tight Ends"
        Me.WR1name.Location = New System.Drawing.Point(31, 293)
        Me.WR1name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1name.Name = "WR1name"
        Me.WR1name.Size = New System.Drawing.Size(199, 22)
        Me.WR1name.TabIndex = 87
        Me.WR1car.Location = New System.Drawing.Point(233, 293)
        Me.WR1car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1car.Name = "WR1car"
        Me.WR1car.Size = New System.Drawing.Size(36, 22)
        Me.WR1car.TabIndex = 88
        Me.WR1car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WR2name.Location = New System.Drawing.Point(31, 319)
        Me.WR2name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2name.Name = "WR2name"
        Me.WR2name.Size = New System.Drawing.Size(199, 22)
        Me.WR2name.TabIndex = 98
        Me.WR2car.Location = New System.Drawing.Point(233, 319)
        Me.WR2car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2car.Name = "WR2car"
        Me.WR2car.Size = New System.Drawing.Size(36, 22)
        Me.WR2car.TabIndex = 99
        Me.WR2car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WR3name.Location = New System.Drawing.Point(31, 345)
        Me.WR3name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3name.Name = "WR3name"
        Me.WR3name.Size = New System.Drawing.Size(199, 22)
        Me.WR3name.TabIndex = 109
        Me.WR3car.Location = New System.Drawing.Point(233, 345)
        Me.WR3car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3car.Name = "WR3car"
        Me.WR3car.Size = New System.Drawing.Size(36, 22)
        Me.WR3car.TabIndex = 110
        Me.WR3car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB4rec.Location = New System.Drawing.Point(495, 224)
        Me.RB4rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4rec.Name = "RB4rec"
        Me.RB4rec.Size = New System.Drawing.Size(36, 22)
        Me.RB4rec.TabIndex = 70
        Me.RB4rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB5rec.Location = New System.Drawing.Point(495, 250)
        Me.RB5rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5rec.Name = "RB5rec"
        Me.RB5rec.Size = New System.Drawing.Size(36, 22)
        Me.RB5rec.TabIndex = 81
        Me.RB5rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB5style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB5style.FormattingEnabled = True
        Me.RB5style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB5style.Location = New System.Drawing.Point(389, 249)
        Me.RB5style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5style.Name = "RB5style"
        Me.RB5style.Size = New System.Drawing.Size(103, 24)
        Me.RB5style.TabIndex = 80
        Me.RB4style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB4style.FormattingEnabled = True
        Me.RB4style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB4style.Location = New System.Drawing.Point(389, 223)
        Me.RB4style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4style.Name = "RB4style"
        Me.RB4style.Size = New System.Drawing.Size(103, 24)
        Me.RB4style.TabIndex = 69
        Me.RB4fml.Location = New System.Drawing.Point(357, 223)
        Me.RB4fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4fml.Name = "RB4fml"
        Me.RB4fml.Size = New System.Drawing.Size(25, 22)
        Me.RB4fml.TabIndex = 68
        Me.RB4fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB5fml.Location = New System.Drawing.Point(357, 249)
        Me.RB5fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5fml.Name = "RB5fml"
        Me.RB5fml.Size = New System.Drawing.Size(25, 22)
        Me.RB5fml.TabIndex = 79
        Me.RB5fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB5notes.Location = New System.Drawing.Point(816, 249)
        Me.RB5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5notes.Name = "RB5notes"
        Me.RB5notes.Size = New System.Drawing.Size(209, 22)
        Me.RB5notes.TabIndex = 85
        Me.RB4notes.Location = New System.Drawing.Point(816, 223)
        Me.RB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4notes.Name = "RB4notes"
        Me.RB4notes.Size = New System.Drawing.Size(209, 22)
        Me.RB4notes.TabIndex = 74
        Me.RB4name.Location = New System.Drawing.Point(31, 223)
        Me.RB4name.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4name.Name = "RB4name"
        Me.RB4name.Size = New System.Drawing.Size(199, 22)
        Me.RB4name.TabIndex = 65
        Me.RB4car.Location = New System.Drawing.Point(233, 223)
        Me.RB4car.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4car.Name = "RB4car"
        Me.RB4car.Size = New System.Drawing.Size(36, 22)
        Me.RB4car.TabIndex = 66
        Me.RB4car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB5name.Location = New System.Drawing.Point(31, 249)
        Me.RB5name.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5name.Name = "RB5name"
        Me.RB5name.Size = New System.Drawing.Size(199, 22)
        Me.RB5name.TabIndex = 76
        Me.RB5car.Location = New System.Drawing.Point(233, 249)
        Me.RB5car.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5car.Name = "RB5car"
        Me.RB5car.Size = New System.Drawing.Size(36, 22)
        Me.RB5car.TabIndex = 77
        Me.RB5car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(727, 129)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(52, 15)
        Me.Label124.TabIndex = 536
        Me.Label124.Text = "PRRAT"
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(648, 130)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(52, 15)
        Me.Label122.TabIndex = 528
        Me.Label122.Text = "KRRAT"
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(548, 130)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(61, 15)
        Me.Label113.TabIndex = 521
        Me.Label113.Text = "RECRAT"
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(496, 130)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(35, 15)
        Me.Label120.TabIndex = 520
        Me.Label120.Text = "REC"
        Me.RB1rec.Location = New System.Drawing.Point(495, 146)
        Me.RB1rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1rec.Name = "RB1rec"
        Me.RB1rec.Size = New System.Drawing.Size(36, 22)
        Me.RB1rec.TabIndex = 37
        Me.RB1rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB2rec.Location = New System.Drawing.Point(495, 172)
        Me.RB2rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2rec.Name = "RB2rec"
        Me.RB2rec.Size = New System.Drawing.Size(36, 22)
        Me.RB2rec.TabIndex = 48
        Me.RB2rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB3rec.Location = New System.Drawing.Point(495, 198)
        Me.RB3rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3rec.Name = "RB3rec"
        Me.RB3rec.Size = New System.Drawing.Size(36, 22)
        Me.RB3rec.TabIndex = 59
        Me.RB3rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB3style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB3style.FormattingEnabled = True
        Me.RB3style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB3style.Location = New System.Drawing.Point(389, 197)
        Me.RB3style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3style.Name = "RB3style"
        Me.RB3style.Size = New System.Drawing.Size(103, 24)
        Me.RB3style.TabIndex = 58
        Me.RB2style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB2style.FormattingEnabled = True
        Me.RB2style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB2style.Location = New System.Drawing.Point(389, 171)
        Me.RB2style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2style.Name = "RB2style"
        Me.RB2style.Size = New System.Drawing.Size(103, 24)
        Me.RB2style.TabIndex = 47
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(416, 129)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 15)
        Me.Label56.TabIndex = 511
        Me.Label56.Text = "STYLE"
        Me.Label56.Visible = False
        Me.RB1style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB1style.FormattingEnabled = True
        Me.RB1style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB1style.Location = New System.Drawing.Point(389, 145)
        Me.RB1style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1style.Name = "RB1style"
        Me.RB1style.Size = New System.Drawing.Size(103, 24)
        Me.RB1style.TabIndex = 36
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(353, 129)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 15)
        Me.Label53.TabIndex = 509
        Me.Label53.Text = "FML"
        Me.RB1fml.Location = New System.Drawing.Point(357, 145)
        Me.RB1fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1fml.Name = "RB1fml"
        Me.RB1fml.Size = New System.Drawing.Size(25, 22)
        Me.RB1fml.TabIndex = 35
        Me.RB1fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB2fml.Location = New System.Drawing.Point(357, 171)
        Me.RB2fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2fml.Name = "RB2fml"
        Me.RB2fml.Size = New System.Drawing.Size(25, 22)
        Me.RB2fml.TabIndex = 46
        Me.RB2fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB3fml.Location = New System.Drawing.Point(357, 197)
        Me.RB3fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3fml.Name = "RB3fml"
        Me.RB3fml.Size = New System.Drawing.Size(25, 22)
        Me.RB3fml.TabIndex = 57
        Me.RB3fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.QB4mob.AutoSize = True
        Me.QB4mob.Location = New System.Drawing.Point(548, 106)
        Me.QB4mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4mob.Name = "QB4mob"
        Me.QB4mob.Size = New System.Drawing.Size(18, 17)
        Me.QB4mob.TabIndex = 29
        Me.QB4mob.UseVisualStyleBackColor = True
        Me.QB3mob.AutoSize = True
        Me.QB3mob.Location = New System.Drawing.Point(548, 81)
        Me.QB3mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3mob.Name = "QB3mob"
        Me.QB3mob.Size = New System.Drawing.Size(18, 17)
        Me.QB3mob.TabIndex = 21
        Me.QB3mob.UseVisualStyleBackColor = True
        Me.QB3car.Location = New System.Drawing.Point(491, 76)
        Me.QB3car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3car.Name = "QB3car"
        Me.QB3car.Size = New System.Drawing.Size(36, 22)
        Me.QB3car.TabIndex = 20
        Me.QB3car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.QB4car.Location = New System.Drawing.Point(491, 102)
        Me.QB4car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4car.Name = "QB4car"
        Me.QB4car.Size = New System.Drawing.Size(36, 22)
        Me.QB4car.TabIndex = 28
        Me.QB4car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.QB4notes.Location = New System.Drawing.Point(573, 102)
        Me.QB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4notes.Name = "QB4notes"
        Me.QB4notes.Size = New System.Drawing.Size(209, 22)
        Me.QB4notes.TabIndex = 30
        Me.QB3notes.Location = New System.Drawing.Point(573, 76)
        Me.QB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3notes.Name = "QB3notes"
        Me.QB3notes.Size = New System.Drawing.Size(209, 22)
        Me.QB3notes.TabIndex = 22
        Me.QB3name.Location = New System.Drawing.Point(31, 76)
        Me.QB3name.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3name.Name = "QB3name"
        Me.QB3name.Size = New System.Drawing.Size(199, 22)
        Me.QB3name.TabIndex = 16
        Me.QB4name.Location = New System.Drawing.Point(31, 102)
        Me.QB4name.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4name.Name = "QB4name"
        Me.QB4name.Size = New System.Drawing.Size(199, 22)
        Me.QB4name.TabIndex = 24
        Me.QB2mob.AutoSize = True
        Me.QB2mob.Location = New System.Drawing.Point(548, 54)
        Me.QB2mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2mob.Name = "QB2mob"
        Me.QB2mob.Size = New System.Drawing.Size(18, 17)
        Me.QB2mob.TabIndex = 13
        Me.QB2mob.UseVisualStyleBackColor = True
        Me.QB1mob.AutoSize = True
        Me.QB1mob.Location = New System.Drawing.Point(548, 30)
        Me.QB1mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1mob.Name = "QB1mob"
        Me.QB1mob.Size = New System.Drawing.Size(18, 17)
        Me.QB1mob.TabIndex = 5
        Me.QB1mob.UseVisualStyleBackColor = True
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(536, 10)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 15)
        Me.Label55.TabIndex = 485
        Me.Label55.Text = "MOB"
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(489, 9)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 15)
        Me.Label21.TabIndex = 484
        Me.Label21.Text = "CAR"
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(412, 9)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(37, 15)
        Me.Label52.TabIndex = 483
        Me.Label52.Text = "RUN"
        Me.QB1car.Location = New System.Drawing.Point(491, 25)
        Me.QB1car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1car.Name = "QB1car"
        Me.QB1car.Size = New System.Drawing.Size(36, 22)
        Me.QB1car.TabIndex = 4
        Me.QB1car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.QB2car.Location = New System.Drawing.Point(491, 50)
        Me.QB2car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2car.Name = "QB2car"
        Me.QB2car.Size = New System.Drawing.Size(36, 22)
        Me.QB2car.TabIndex = 12
        Me.QB2car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(832, 129)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(139, 15)
        Me.Label47.TabIndex = 127
        Me.Label47.Text = "Notes for Mouseover"
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(280, 129)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 15)
        Me.Label46.TabIndex = 126
        Me.Label46.Text = "RUNRAT"
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(232, 129)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 15)
        Me.Label45.TabIndex = 125
        Me.Label45.Text = "CAR"
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(603, 9)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(139, 15)
        Me.Label44.TabIndex = 124
        Me.Label44.Text = "Notes for Mouseover"
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(317, 9)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 15)
        Me.Label42.TabIndex = 122
        Me.Label42.Text = "AUDIBLE"
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(247, 9)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(42, 15)
        Me.Label40.TabIndex = 120
        Me.Label40.Text = "PASS"
        Me.RB3notes.Location = New System.Drawing.Point(816, 197)
        Me.RB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3notes.Name = "RB3notes"
        Me.RB3notes.Size = New System.Drawing.Size(209, 22)
        Me.RB3notes.TabIndex = 63
        Me.RB2notes.Location = New System.Drawing.Point(816, 171)
        Me.RB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2notes.Name = "RB2notes"
        Me.RB2notes.Size = New System.Drawing.Size(209, 22)
        Me.RB2notes.TabIndex = 52
        Me.RB1notes.Location = New System.Drawing.Point(816, 145)
        Me.RB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1notes.Name = "RB1notes"
        Me.RB1notes.Size = New System.Drawing.Size(209, 22)
        Me.RB1notes.TabIndex = 41
        Me.QB2notes.Location = New System.Drawing.Point(573, 50)
        Me.QB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2notes.Name = "QB2notes"
        Me.QB2notes.Size = New System.Drawing.Size(209, 22)
        Me.QB2notes.TabIndex = 14
        Me.QB1notes.Location = New System.Drawing.Point(573, 25)
        Me.QB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1notes.Name = "QB1notes"
        Me.QB1notes.Size = New System.Drawing.Size(209, 22)
        Me.QB1notes.TabIndex = 6
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage5.Controls.Add(Me.Label140)
        Me.TabPage5.Controls.Add(Me.Label139)
        Me.TabPage5.Controls.Add(Me.Label136)
        Me.TabPage5.Controls.Add(Me.OLnamesandstats)
        Me.TabPage5.Controls.Add(Me.OLstats)
        Me.TabPage5.Controls.Add(Me.Label137)
        Me.TabPage5.Controls.Add(Me.OLnames)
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
        Me.TabPage5.Controls.Add(Me.OLcheck8)
        Me.TabPage5.Controls.Add(Me.OLcheck7)
        Me.TabPage5.Controls.Add(Me.OLcheck6)
        Me.TabPage5.Controls.Add(Me.OLcheck5)
        Me.TabPage5.Controls.Add(Me.OLcheck4)
        Me.TabPage5.Controls.Add(Me.OLcheck3)
        Me.TabPage5.Controls.Add(Me.OLcheck2)
        Me.TabPage5.Controls.Add(Me.OLcheck1)
        Me.TabPage5.Controls.Add(Me.OL7name)
        Me.TabPage5.Controls.Add(Me.OL8name)
        Me.TabPage5.Controls.Add(Me.OL6name)
        Me.TabPage5.Controls.Add(Me.OL4name)
        Me.TabPage5.Controls.Add(Me.OL5name)
        Me.TabPage5.Controls.Add(Me.Label131)
        Me.TabPage5.Controls.Add(Me.OL1name)
        Me.TabPage5.Controls.Add(Me.OL2name)
        Me.TabPage5.Controls.Add(Me.OL3name)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "     OFFENSE - II     "
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(39, 298)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(896, 187)
        Me.Label140.TabIndex = 831
        Me.Label140.Text = resources.GetString("Label140.Text")
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Location = New System.Drawing.Point(397, 265)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(261, 17)
        Me.Label139.TabIndex = 830
        Me.Label139.Text = "A NOTE ON OFFENSIVE LINEMEN:"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Navy
        Me.Label136.Location = New System.Drawing.Point(764, 97)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(222, 15)
        Me.Label136.TabIndex = 829
        Me.Label136.Text = "CLICK HERE to check/uncheck all"
        '
        'OLnamesandstats
        '
        Me.OLnamesandstats.Location = New System.Drawing.Point(777, 161)
        Me.OLnamesandstats.Margin = New System.Windows.Forms.Padding(4)
        Me.OLnamesandstats.Name = "OLnamesandstats"
        Me.OLnamesandstats.Size = New System.Drawing.Size(205, 28)
        Me.OLnamesandstats.TabIndex = 42
        Me.OLnamesandstats.Text = "Names and Stats"
        Me.OLnamesandstats.UseVisualStyleBackColor = True
        '
        'OLstats
        '
        Me.OLstats.Location = New System.Drawing.Point(880, 134)
        Me.OLstats.Margin = New System.Windows.Forms.Padding(4)
        Me.OLstats.Name = "OLstats"
        Me.OLstats.Size = New System.Drawing.Size(103, 28)
        Me.OLstats.TabIndex = 41
        Me.OLstats.Text = "Stats"
        Me.OLstats.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(808, 117)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(139, 15)
        Me.Label137.TabIndex = 826
        Me.Label137.Text = "Randomize Checked"
        '
        'OLnames
        '
        Me.OLnames.Location = New System.Drawing.Point(777, 134)
        Me.OLnames.Margin = New System.Windows.Forms.Padding(4)
        Me.OLnames.Name = "OLnames"
        Me.OLnames.Size = New System.Drawing.Size(103, 28)
        Me.OLnames.TabIndex = 40
        Me.OLnames.Text = "Names"
        Me.OLnames.UseVisualStyleBackColor = True
        '
        'OL7exp
        '
        Me.OL7exp.Location = New System.Drawing.Point(685, 192)
        Me.OL7exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL7exp.Name = "OL7exp"
        Me.OL7exp.Size = New System.Drawing.Size(25, 22)
        Me.OL7exp.TabIndex = 34
        Me.OL7exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8exp
        '
        Me.OL8exp.Location = New System.Drawing.Point(685, 218)
        Me.OL8exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL8exp.Name = "OL8exp"
        Me.OL8exp.Size = New System.Drawing.Size(25, 22)
        Me.OL8exp.TabIndex = 39
        Me.OL8exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL6exp
        '
        Me.OL6exp.Location = New System.Drawing.Point(685, 166)
        Me.OL6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL6exp.Name = "OL6exp"
        Me.OL6exp.Size = New System.Drawing.Size(25, 22)
        Me.OL6exp.TabIndex = 29
        Me.OL6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL4exp
        '
        Me.OL4exp.Location = New System.Drawing.Point(685, 114)
        Me.OL4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL4exp.Name = "OL4exp"
        Me.OL4exp.Size = New System.Drawing.Size(25, 22)
        Me.OL4exp.TabIndex = 19
        Me.OL4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL5exp
        '
        Me.OL5exp.Location = New System.Drawing.Point(685, 140)
        Me.OL5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL5exp.Name = "OL5exp"
        Me.OL5exp.Size = New System.Drawing.Size(25, 22)
        Me.OL5exp.TabIndex = 24
        Me.OL5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(681, 20)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(34, 15)
        Me.Label134.TabIndex = 818
        Me.Label134.Text = "EXP"
        '
        'OL1exp
        '
        Me.OL1exp.Location = New System.Drawing.Point(685, 37)
        Me.OL1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL1exp.Name = "OL1exp"
        Me.OL1exp.Size = New System.Drawing.Size(25, 22)
        Me.OL1exp.TabIndex = 4
        Me.OL1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL2exp
        '
        Me.OL2exp.Location = New System.Drawing.Point(685, 63)
        Me.OL2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL2exp.Name = "OL2exp"
        Me.OL2exp.Size = New System.Drawing.Size(25, 22)
        Me.OL2exp.TabIndex = 9
        Me.OL2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL3exp
        '
        Me.OL3exp.Location = New System.Drawing.Point(685, 89)
        Me.OL3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.OL3exp.Name = "OL3exp"
        Me.OL3exp.Size = New System.Drawing.Size(25, 22)
        Me.OL3exp.TabIndex = 14
        Me.OL3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OL8notes
        '
        Me.OL8notes.Location = New System.Drawing.Point(467, 218)
        Me.OL8notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL8notes.Name = "OL8notes"
        Me.OL8notes.Size = New System.Drawing.Size(209, 22)
        Me.OL8notes.TabIndex = 38
        '
        'OL7notes
        '
        Me.OL7notes.Location = New System.Drawing.Point(467, 192)
        Me.OL7notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL7notes.Name = "OL7notes"
        Me.OL7notes.Size = New System.Drawing.Size(209, 22)
        Me.OL7notes.TabIndex = 33
        '
        'OL6notes
        '
        Me.OL6notes.Location = New System.Drawing.Point(467, 166)
        Me.OL6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL6notes.Name = "OL6notes"
        Me.OL6notes.Size = New System.Drawing.Size(209, 22)
        Me.OL6notes.TabIndex = 28
        '
        'OL5notes
        '
        Me.OL5notes.Location = New System.Drawing.Point(467, 140)
        Me.OL5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL5notes.Name = "OL5notes"
        Me.OL5notes.Size = New System.Drawing.Size(209, 22)
        Me.OL5notes.TabIndex = 23
        '
        'OL4notes
        '
        Me.OL4notes.Location = New System.Drawing.Point(467, 114)
        Me.OL4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL4notes.Name = "OL4notes"
        Me.OL4notes.Size = New System.Drawing.Size(209, 22)
        Me.OL4notes.TabIndex = 18
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(483, 20)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(139, 15)
        Me.Label135.TabIndex = 809
        Me.Label135.Text = "Notes for Mouseover"
        '
        'OL3notes
        '
        Me.OL3notes.Location = New System.Drawing.Point(467, 89)
        Me.OL3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL3notes.Name = "OL3notes"
        Me.OL3notes.Size = New System.Drawing.Size(209, 22)
        Me.OL3notes.TabIndex = 13
        '
        'OL2notes
        '
        Me.OL2notes.Location = New System.Drawing.Point(467, 63)
        Me.OL2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL2notes.Name = "OL2notes"
        Me.OL2notes.Size = New System.Drawing.Size(209, 22)
        Me.OL2notes.TabIndex = 8
        '
        'OL1notes
        '
        Me.OL1notes.Location = New System.Drawing.Point(467, 37)
        Me.OL1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.OL1notes.Name = "OL1notes"
        Me.OL1notes.Size = New System.Drawing.Size(209, 22)
        Me.OL1notes.TabIndex = 3
        '
        'OL8pass
        '
        Me.OL8pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL8pass.FormattingEnabled = True
        Me.OL8pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL8pass.Location = New System.Drawing.Point(355, 218)
        Me.OL8pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL8pass.Name = "OL8pass"
        Me.OL8pass.Size = New System.Drawing.Size(103, 24)
        Me.OL8pass.TabIndex = 37
        '
        'OL7pass
        '
        Me.OL7pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL7pass.FormattingEnabled = True
        Me.OL7pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL7pass.Location = New System.Drawing.Point(355, 192)
        Me.OL7pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL7pass.Name = "OL7pass"
        Me.OL7pass.Size = New System.Drawing.Size(103, 24)
        Me.OL7pass.TabIndex = 32
        '
        'OL6pass
        '
        Me.OL6pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL6pass.FormattingEnabled = True
        Me.OL6pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL6pass.Location = New System.Drawing.Point(355, 166)
        Me.OL6pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL6pass.Name = "OL6pass"
        Me.OL6pass.Size = New System.Drawing.Size(103, 24)
        Me.OL6pass.TabIndex = 27
        '
        'OL5pass
        '
        Me.OL5pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL5pass.FormattingEnabled = True
        Me.OL5pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL5pass.Location = New System.Drawing.Point(355, 140)
        Me.OL5pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL5pass.Name = "OL5pass"
        Me.OL5pass.Size = New System.Drawing.Size(103, 24)
        Me.OL5pass.TabIndex = 22
        '
        'OL4pass
        '
        Me.OL4pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL4pass.FormattingEnabled = True
        Me.OL4pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL4pass.Location = New System.Drawing.Point(355, 114)
        Me.OL4pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL4pass.Name = "OL4pass"
        Me.OL4pass.Size = New System.Drawing.Size(103, 24)
        Me.OL4pass.TabIndex = 17
        '
        'OL3pass
        '
        Me.OL3pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL3pass.FormattingEnabled = True
        Me.OL3pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL3pass.Location = New System.Drawing.Point(355, 89)
        Me.OL3pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL3pass.Name = "OL3pass"
        Me.OL3pass.Size = New System.Drawing.Size(103, 24)
        Me.OL3pass.TabIndex = 12
        '
        'OL2pass
        '
        Me.OL2pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL2pass.FormattingEnabled = True
        Me.OL2pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL2pass.Location = New System.Drawing.Point(355, 63)
        Me.OL2pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL2pass.Name = "OL2pass"
        Me.OL2pass.Size = New System.Drawing.Size(103, 24)
        Me.OL2pass.TabIndex = 7
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(359, 20)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(91, 15)
        Me.Label133.TabIndex = 798
        Me.Label133.Text = "PASS BLOCK"
        '
        'OL1pass
        '
        Me.OL1pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL1pass.FormattingEnabled = True
        Me.OL1pass.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL1pass.Location = New System.Drawing.Point(355, 37)
        Me.OL1pass.Margin = New System.Windows.Forms.Padding(4)
        Me.OL1pass.Name = "OL1pass"
        Me.OL1pass.Size = New System.Drawing.Size(103, 24)
        Me.OL1pass.TabIndex = 2
        '
        'OL8run
        '
        Me.OL8run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL8run.FormattingEnabled = True
        Me.OL8run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL8run.Location = New System.Drawing.Point(243, 218)
        Me.OL8run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL8run.Name = "OL8run"
        Me.OL8run.Size = New System.Drawing.Size(103, 24)
        Me.OL8run.TabIndex = 36
        '
        'OL7run
        '
        Me.OL7run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL7run.FormattingEnabled = True
        Me.OL7run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL7run.Location = New System.Drawing.Point(243, 192)
        Me.OL7run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL7run.Name = "OL7run"
        Me.OL7run.Size = New System.Drawing.Size(103, 24)
        Me.OL7run.TabIndex = 31
        '
        'OL6run
        '
        Me.OL6run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL6run.FormattingEnabled = True
        Me.OL6run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL6run.Location = New System.Drawing.Point(243, 166)
        Me.OL6run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL6run.Name = "OL6run"
        Me.OL6run.Size = New System.Drawing.Size(103, 24)
        Me.OL6run.TabIndex = 26
        '
        'OL5run
        '
        Me.OL5run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL5run.FormattingEnabled = True
        Me.OL5run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL5run.Location = New System.Drawing.Point(243, 140)
        Me.OL5run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL5run.Name = "OL5run"
        Me.OL5run.Size = New System.Drawing.Size(103, 24)
        Me.OL5run.TabIndex = 21
        '
        'OL4run
        '
        Me.OL4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL4run.FormattingEnabled = True
        Me.OL4run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL4run.Location = New System.Drawing.Point(243, 114)
        Me.OL4run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL4run.Name = "OL4run"
        Me.OL4run.Size = New System.Drawing.Size(103, 24)
        Me.OL4run.TabIndex = 16
        '
        'OL3run
        '
        Me.OL3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL3run.FormattingEnabled = True
        Me.OL3run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL3run.Location = New System.Drawing.Point(243, 89)
        Me.OL3run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL3run.Name = "OL3run"
        Me.OL3run.Size = New System.Drawing.Size(103, 24)
        Me.OL3run.TabIndex = 11
        '
        'OL2run
        '
        Me.OL2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL2run.FormattingEnabled = True
        Me.OL2run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL2run.Location = New System.Drawing.Point(243, 63)
        Me.OL2run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL2run.Name = "OL2run"
        Me.OL2run.Size = New System.Drawing.Size(103, 24)
        Me.OL2run.TabIndex = 6
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(249, 20)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(86, 15)
        Me.Label132.TabIndex = 789
        Me.Label132.Text = "RUN BLOCK"
        '
        'OL1run
        '
        Me.OL1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OL1run.FormattingEnabled = True
        Me.OL1run.Items.AddRange(New Object() {"Positive", "Neutral", "Negative"})
        Me.OL1run.Location = New System.Drawing.Point(243, 37)
        Me.OL1run.Margin = New System.Windows.Forms.Padding(4)
        Me.OL1run.Name = "OL1run"
        Me.OL1run.Size = New System.Drawing.Size(103, 24)
        Me.OL1run.TabIndex = 1
        '
        'OLcheck8
        '
        Me.OLcheck8.AutoSize = True
        Me.OLcheck8.Location = New System.Drawing.Point(12, 222)
        Me.OLcheck8.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck8.Name = "OLcheck8"
        Me.OLcheck8.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck8.TabIndex = 787
        Me.OLcheck8.TabStop = False
        Me.OLcheck8.UseVisualStyleBackColor = True
        '
        'OLcheck7
        '
        Me.OLcheck7.AutoSize = True
        Me.OLcheck7.Location = New System.Drawing.Point(12, 197)
        Me.OLcheck7.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck7.Name = "OLcheck7"
        Me.OLcheck7.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck7.TabIndex = 786
        Me.OLcheck7.TabStop = False
        Me.OLcheck7.UseVisualStyleBackColor = True
        '
        'OLcheck6
        '
        Me.OLcheck6.AutoSize = True
        Me.OLcheck6.Location = New System.Drawing.Point(12, 170)
        Me.OLcheck6.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck6.Name = "OLcheck6"
        Me.OLcheck6.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck6.TabIndex = 785
        Me.OLcheck6.TabStop = False
        Me.OLcheck6.UseVisualStyleBackColor = True
        '
        'OLcheck5
        '
        Me.OLcheck5.AutoSize = True
        Me.OLcheck5.Location = New System.Drawing.Point(12, 145)
        Me.OLcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck5.Name = "OLcheck5"
        Me.OLcheck5.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck5.TabIndex = 784
        Me.OLcheck5.TabStop = False
        Me.OLcheck5.UseVisualStyleBackColor = True
        '
        'OLcheck4
        '
        Me.OLcheck4.AutoSize = True
        Me.OLcheck4.Location = New System.Drawing.Point(12, 119)
        Me.OLcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck4.Name = "OLcheck4"
        Me.OLcheck4.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck4.TabIndex = 783
        Me.OLcheck4.TabStop = False
        Me.OLcheck4.UseVisualStyleBackColor = True
        '
        'OLcheck3
        '
        Me.OLcheck3.AutoSize = True
        Me.OLcheck3.Location = New System.Drawing.Point(12, 95)
        Me.OLcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck3.Name = "OLcheck3"
        Me.OLcheck3.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck3.TabIndex = 782
        Me.OLcheck3.TabStop = False
        Me.OLcheck3.UseVisualStyleBackColor = True
        '
        'OLcheck2
        '
        Me.OLcheck2.AutoSize = True
        Me.OLcheck2.Location = New System.Drawing.Point(12, 68)
        Me.OLcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck2.Name = "OLcheck2"
        Me.OLcheck2.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck2.TabIndex = 781
        Me.OLcheck2.TabStop = False
        Me.OLcheck2.UseVisualStyleBackColor = True
        '
        'OLcheck1
        '
        Me.OLcheck1.AutoSize = True
        Me.OLcheck1.Location = New System.Drawing.Point(12, 43)
        Me.OLcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.OLcheck1.Name = "OLcheck1"
        Me.OLcheck1.Size = New System.Drawing.Size(18, 17)
        Me.OLcheck1.TabIndex = 780
        Me.OLcheck1.TabStop = False
        Me.OLcheck1.UseVisualStyleBackColor = True
        '
        'OL7name
        '
        Me.OL7name.Location = New System.Drawing.Point(35, 192)
        Me.OL7name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL7name.Name = "OL7name"
        Me.OL7name.Size = New System.Drawing.Size(199, 22)
        Me.OL7name.TabIndex = 30
        '
        'OL8name
        '
        Me.OL8name.Location = New System.Drawing.Point(35, 218)
        Me.OL8name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL8name.Name = "OL8name"
        Me.OL8name.Size = New System.Drawing.Size(199, 22)
        Me.OL8name.TabIndex = 35
        '
        'OL6name
        '
        Me.OL6name.Location = New System.Drawing.Point(35, 166)
        Me.OL6name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL6name.Name = "OL6name"
        Me.OL6name.Size = New System.Drawing.Size(199, 22)
        Me.OL6name.TabIndex = 25
        '
        'OL4name
        '
        Me.OL4name.Location = New System.Drawing.Point(35, 114)
        Me.OL4name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL4name.Name = "OL4name"
        Me.OL4name.Size = New System.Drawing.Size(199, 22)
        Me.OL4name.TabIndex = 15
        '
        'OL5name
        '
        Me.OL5name.Location = New System.Drawing.Point(35, 140)
        Me.OL5name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL5name.Name = "OL5name"
        Me.OL5name.Size = New System.Drawing.Size(199, 22)
        Me.OL5name.TabIndex = 20
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(32, 18)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(126, 15)
        Me.Label131.TabIndex = 774
        Me.Label131.Text = "Offensive Linemen"
        '
        'OL1name
        '
        Me.OL1name.Location = New System.Drawing.Point(35, 37)
        Me.OL1name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL1name.Name = "OL1name"
        Me.OL1name.Size = New System.Drawing.Size(199, 22)
        Me.OL1name.TabIndex = 0
        '
        'OL2name
        '
        Me.OL2name.Location = New System.Drawing.Point(35, 63)
        Me.OL2name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL2name.Name = "OL2name"
        Me.OL2name.Size = New System.Drawing.Size(199, 22)
        Me.OL2name.TabIndex = 5
        '
        'OL3name
        '
        Me.OL3name.Location = New System.Drawing.Point(35, 89)
        Me.OL3name.Margin = New System.Windows.Forms.Padding(4)
        Me.OL3name.Name = "OL3name"
        Me.OL3name.Size = New System.Drawing.Size(199, 22)
        Me.OL3name.TabIndex = 10
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage3.Controls.Add(Me.DL6blitz)
        Me.TabPage3.Controls.Add(Me.DL6run)
        Me.TabPage3.Controls.Add(Me.DL6pass)
        Me.TabPage3.Controls.Add(Me.DL5blitz)
        Me.TabPage3.Controls.Add(Me.DL5run)
        Me.TabPage3.Controls.Add(Me.DL5pass)
        Me.TabPage3.Controls.Add(Me.DL4blitz)
        Me.TabPage3.Controls.Add(Me.DL4run)
        Me.TabPage3.Controls.Add(Me.DL4pass)
        Me.TabPage3.Controls.Add(Me.DL3blitz)
        Me.TabPage3.Controls.Add(Me.DL3run)
        Me.TabPage3.Controls.Add(Me.DL3pass)
        Me.TabPage3.Controls.Add(Me.DL2blitz)
        Me.TabPage3.Controls.Add(Me.DL2run)
        Me.TabPage3.Controls.Add(Me.DL2pass)
        Me.TabPage3.Controls.Add(Me.DL1blitz)
        Me.TabPage3.Controls.Add(Me.DL1run)
        Me.TabPage3.Controls.Add(Me.DL1pass)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.LB6blitz)
        Me.TabPage3.Controls.Add(Me.LB6run)
        Me.TabPage3.Controls.Add(Me.LB6pass)
        Me.TabPage3.Controls.Add(Me.LB5blitz)
        Me.TabPage3.Controls.Add(Me.LB5run)
        Me.TabPage3.Controls.Add(Me.LB5pass)
        Me.TabPage3.Controls.Add(Me.LB4blitz)
        Me.TabPage3.Controls.Add(Me.LB4run)
        Me.TabPage3.Controls.Add(Me.LB4pass)
        Me.TabPage3.Controls.Add(Me.LB3blitz)
        Me.TabPage3.Controls.Add(Me.LB3run)
        Me.TabPage3.Controls.Add(Me.LB3pass)
        Me.TabPage3.Controls.Add(Me.LB2blitz)
        Me.TabPage3.Controls.Add(Me.LB2run)
        Me.TabPage3.Controls.Add(Me.LB2pass)
        Me.TabPage3.Controls.Add(Me.LB1blitz)
        Me.TabPage3.Controls.Add(Me.LB1run)
        Me.TabPage3.Controls.Add(Me.LB1pass)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.DB6blitz)
        Me.TabPage3.Controls.Add(Me.DB6run)
        Me.TabPage3.Controls.Add(Me.DB6pass)
        Me.TabPage3.Controls.Add(Me.DB5blitz)
        Me.TabPage3.Controls.Add(Me.DB5run)
        Me.TabPage3.Controls.Add(Me.DB5pass)
        Me.TabPage3.Controls.Add(Me.DB4blitz)
        Me.TabPage3.Controls.Add(Me.DB4run)
        Me.TabPage3.Controls.Add(Me.DB4pass)
        Me.TabPage3.Controls.Add(Me.DB3blitz)
        Me.TabPage3.Controls.Add(Me.DB3run)
        Me.TabPage3.Controls.Add(Me.DB3pass)
        Me.TabPage3.Controls.Add(Me.DB2blitz)
        Me.TabPage3.Controls.Add(Me.DB2run)
        Me.TabPage3.Controls.Add(Me.DB2pass)
        Me.TabPage3.Controls.Add(Me.DB1blitz)
        Me.TabPage3.Controls.Add(Me.DB1run)
        Me.TabPage3.Controls.Add(Me.DB1pass)
        Me.TabPage3.Controls.Add(Me.DB6pr)
        Me.TabPage3.Controls.Add(Me.DB6kr)
        Me.TabPage3.Controls.Add(Me.DB5pr)
        Me.TabPage3.Controls.Add(Me.DB5kr)
        Me.TabPage3.Controls.Add(Me.DB4pr)
        Me.TabPage3.Controls.Add(Me.DB4kr)
        Me.TabPage3.Controls.Add(Me.DB3pr)
        Me.TabPage3.Controls.Add(Me.DB3kr)
        Me.TabPage3.Controls.Add(Me.DB2pr)
        Me.TabPage3.Controls.Add(Me.DB2kr)
        Me.TabPage3.Controls.Add(Me.DB1pr)
        Me.TabPage3.Controls.Add(Me.DB1kr)
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.Dnamesandstats)
        Me.TabPage3.Controls.Add(Me.Dstats)
        Me.TabPage3.Controls.Add(Me.Label105)
        Me.TabPage3.Controls.Add(Me.Dnames)
        Me.TabPage3.Controls.Add(Me.DLcheck6)
        Me.TabPage3.Controls.Add(Me.DLcheck5)
        Me.TabPage3.Controls.Add(Me.DLcheck4)
        Me.TabPage3.Controls.Add(Me.DLcheck3)
        Me.TabPage3.Controls.Add(Me.DLcheck2)
        Me.TabPage3.Controls.Add(Me.DLcheck1)
        Me.TabPage3.Controls.Add(Me.LBcheck6)
        Me.TabPage3.Controls.Add(Me.LBcheck5)
        Me.TabPage3.Controls.Add(Me.LBcheck4)
        Me.TabPage3.Controls.Add(Me.LBcheck3)
        Me.TabPage3.Controls.Add(Me.LBcheck2)
        Me.TabPage3.Controls.Add(Me.LBcheck1)
        Me.TabPage3.Controls.Add(Me.DBcheck6)
        Me.TabPage3.Controls.Add(Me.DBcheck5)
        Me.TabPage3.Controls.Add(Me.DBcheck4)
        Me.TabPage3.Controls.Add(Me.DBcheck3)
        Me.TabPage3.Controls.Add(Me.DBcheck2)
        Me.TabPage3.Controls.Add(Me.DBcheck1)
        Me.TabPage3.Controls.Add(Me.DL6exp)
        Me.TabPage3.Controls.Add(Me.DL4exp)
        Me.TabPage3.Controls.Add(Me.DL5exp)
        Me.TabPage3.Controls.Add(Me.Label100)
        Me.TabPage3.Controls.Add(Me.DL1exp)
        Me.TabPage3.Controls.Add(Me.DL2exp)
        Me.TabPage3.Controls.Add(Me.DL3exp)
        Me.TabPage3.Controls.Add(Me.LB6exp)
        Me.TabPage3.Controls.Add(Me.LB4exp)
        Me.TabPage3.Controls.Add(Me.LB5exp)
        Me.TabPage3.Controls.Add(Me.Label99)
        Me.TabPage3.Controls.Add(Me.LB1exp)
        Me.TabPage3.Controls.Add(Me.LB2exp)
        Me.TabPage3.Controls.Add(Me.LB3exp)
        Me.TabPage3.Controls.Add(Me.DB6exp)
        Me.TabPage3.Controls.Add(Me.DB4exp)
        Me.TabPage3.Controls.Add(Me.DB5exp)
    End Sub

End Class
