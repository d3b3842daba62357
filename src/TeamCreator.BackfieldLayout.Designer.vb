Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TeamCreator))
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(487, 277)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 15)
        Me.Label57.TabIndex = 592
        Me.Label57.Text = "REC"
        '
        'WR1rec
        '
        Me.WR1rec.Location = New System.Drawing.Point(485, 294)
        Me.WR1rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1rec.Name = "WR1rec"
        Me.WR1rec.Size = New System.Drawing.Size(36, 22)
        Me.WR1rec.TabIndex = 110
        Me.WR1rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR1yds
        '
        Me.WR1yds.Location = New System.Drawing.Point(523, 294)
        Me.WR1yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1yds.Name = "WR1yds"
        Me.WR1yds.Size = New System.Drawing.Size(44, 22)
        Me.WR1yds.TabIndex = 111
        Me.WR1yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2rec
        '
        Me.WR2rec.Location = New System.Drawing.Point(485, 320)
        Me.WR2rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2rec.Name = "WR2rec"
        Me.WR2rec.Size = New System.Drawing.Size(36, 22)
        Me.WR2rec.TabIndex = 122
        Me.WR2rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2yds
        '
        Me.WR2yds.Location = New System.Drawing.Point(523, 320)
        Me.WR2yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2yds.Name = "WR2yds"
        Me.WR2yds.Size = New System.Drawing.Size(44, 22)
        Me.WR2yds.TabIndex = 123
        Me.WR2yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3rec
        '
        Me.WR3rec.Location = New System.Drawing.Point(485, 346)
        Me.WR3rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3rec.Name = "WR3rec"
        Me.WR3rec.Size = New System.Drawing.Size(36, 22)
        Me.WR3rec.TabIndex = 135
        Me.WR3rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3yds
        '
        Me.WR3yds.Location = New System.Drawing.Point(523, 346)
        Me.WR3yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3yds.Name = "WR3yds"
        Me.WR3yds.Size = New System.Drawing.Size(44, 22)
        Me.WR3yds.TabIndex = 136
        Me.WR3yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3style
        '
        Me.WR3style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR3style.FormattingEnabled = True
        Me.WR3style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR3style.Location = New System.Drawing.Point(380, 345)
        Me.WR3style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3style.Name = "WR3style"
        Me.WR3style.Size = New System.Drawing.Size(103, 24)
        Me.WR3style.TabIndex = 134
        '
        'WR2style
        '
        Me.WR2style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR2style.FormattingEnabled = True
        Me.WR2style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR2style.Location = New System.Drawing.Point(380, 319)
        Me.WR2style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2style.Name = "WR2style"
        Me.WR2style.Size = New System.Drawing.Size(103, 24)
        Me.WR2style.TabIndex = 121
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(407, 276)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(49, 15)
        Me.Label114.TabIndex = 583
        Me.Label114.Text = "STYLE"
        Me.Label114.Visible = False
        '
        'WR1style
        '
        Me.WR1style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR1style.FormattingEnabled = True
        Me.WR1style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR1style.Location = New System.Drawing.Point(380, 293)
        Me.WR1style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1style.Name = "WR1style"
        Me.WR1style.Size = New System.Drawing.Size(103, 24)
        Me.WR1style.TabIndex = 109
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(311, 276)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(35, 15)
        Me.Label125.TabIndex = 581
        Me.Label125.Text = "FML"
        '
        'WR1fml
        '
        Me.WR1fml.Location = New System.Drawing.Point(317, 293)
        Me.WR1fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1fml.Name = "WR1fml"
        Me.WR1fml.Size = New System.Drawing.Size(25, 22)
        Me.WR1fml.TabIndex = 108
        Me.WR1fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2fml
        '
        Me.WR2fml.Location = New System.Drawing.Point(317, 319)
        Me.WR2fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2fml.Name = "WR2fml"
        Me.WR2fml.Size = New System.Drawing.Size(25, 22)
        Me.WR2fml.TabIndex = 120
        Me.WR2fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3fml
        '
        Me.WR3fml.Location = New System.Drawing.Point(317, 345)
        Me.WR3fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3fml.Name = "WR3fml"
        Me.WR3fml.Size = New System.Drawing.Size(25, 22)
        Me.WR3fml.TabIndex = 133
        Me.WR3fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(833, 277)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(139, 15)
        Me.Label126.TabIndex = 577
        Me.Label126.Text = "Notes for Mouseover"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(275, 276)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(34, 15)
        Me.Label127.TabIndex = 576
        Me.Label127.Text = "YDS"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(231, 276)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(34, 15)
        Me.Label128.TabIndex = 575
        Me.Label128.Text = "CAR"
        '
        'WR3notes
        '
        Me.WR3notes.Location = New System.Drawing.Point(817, 346)
        Me.WR3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3notes.Name = "WR3notes"
        Me.WR3notes.Size = New System.Drawing.Size(209, 22)
        Me.WR3notes.TabIndex = 141
        '
        'WR2notes
        '
        Me.WR2notes.Location = New System.Drawing.Point(817, 320)
        Me.WR2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2notes.Name = "WR2notes"
        Me.WR2notes.Size = New System.Drawing.Size(209, 22)
        Me.WR2notes.TabIndex = 128
        '
        'WR1notes
        '
        Me.WR1notes.Location = New System.Drawing.Point(817, 294)
        Me.WR1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1notes.Name = "WR1notes"
        Me.WR1notes.Size = New System.Drawing.Size(209, 22)
        Me.WR1notes.TabIndex = 116
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(28, 274)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(150, 15)
        Me.Label129.TabIndex = 574
        Me.Label129.Text = "Receivers / Tight Ends"
        '
        'WR1name
        '
        Me.WR1name.Location = New System.Drawing.Point(31, 293)
        Me.WR1name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1name.Name = "WR1name"
        Me.WR1name.Size = New System.Drawing.Size(199, 22)
        Me.WR1name.TabIndex = 105
        '
        'WR1car
        '
        Me.WR1car.Location = New System.Drawing.Point(233, 293)
        Me.WR1car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1car.Name = "WR1car"
        Me.WR1car.Size = New System.Drawing.Size(36, 22)
        Me.WR1car.TabIndex = 106
        Me.WR1car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR1caryds
        '
        Me.WR1caryds.Location = New System.Drawing.Point(271, 293)
        Me.WR1caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1caryds.Name = "WR1caryds"
        Me.WR1caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR1caryds.TabIndex = 107
        Me.WR1caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2name
        '
        Me.WR2name.Location = New System.Drawing.Point(31, 319)
        Me.WR2name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2name.Name = "WR2name"
        Me.WR2name.Size = New System.Drawing.Size(199, 22)
        Me.WR2name.TabIndex = 118
        '
        'WR2car
        '
        Me.WR2car.Location = New System.Drawing.Point(233, 319)
        Me.WR2car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2car.Name = "WR2car"
        Me.WR2car.Size = New System.Drawing.Size(36, 22)
        Me.WR2car.TabIndex = 118
        Me.WR2car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2caryds
        '
        Me.WR2caryds.Location = New System.Drawing.Point(271, 319)
        Me.WR2caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2caryds.Name = "WR2caryds"
        Me.WR2caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR2caryds.TabIndex = 119
        Me.WR2caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3name
        '
        Me.WR3name.Location = New System.Drawing.Point(31, 345)
        Me.WR3name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3name.Name = "WR3name"
        Me.WR3name.Size = New System.Drawing.Size(199, 22)
        Me.WR3name.TabIndex = 130
        '
        'WR3car
        '
        Me.WR3car.Location = New System.Drawing.Point(233, 345)
        Me.WR3car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3car.Name = "WR3car"
        Me.WR3car.Size = New System.Drawing.Size(36, 22)
        Me.WR3car.TabIndex = 131
        Me.WR3car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3caryds
        '
        Me.WR3caryds.Location = New System.Drawing.Point(271, 345)
        Me.WR3caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3caryds.Name = "WR3caryds"
        Me.WR3caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR3caryds.TabIndex = 132
        Me.WR3caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4pr
        '
        Me.RB4pr.Location = New System.Drawing.Point(713, 224)
        Me.RB4pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4pr.Name = "RB4pr"
        Me.RB4pr.Size = New System.Drawing.Size(25, 22)
        Me.RB4pr.TabIndex = 88
        Me.RB4pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4pryds
        '
        Me.RB4pryds.Location = New System.Drawing.Point(740, 224)
        Me.RB4pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4pryds.Name = "RB4pryds"
        Me.RB4pryds.Size = New System.Drawing.Size(36, 22)
        Me.RB4pryds.TabIndex = 89
        Me.RB4pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5pr
        '
        Me.RB5pr.Location = New System.Drawing.Point(713, 250)
        Me.RB5pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5pr.Name = "RB5pr"
        Me.RB5pr.Size = New System.Drawing.Size(25, 22)
        Me.RB5pr.TabIndex = 101
        Me.RB5pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5pryds
        '
        Me.RB5pryds.Location = New System.Drawing.Point(740, 250)
        Me.RB5pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5pryds.Name = "RB5pryds"
        Me.RB5pryds.Size = New System.Drawing.Size(36, 22)
        Me.RB5pryds.TabIndex = 102
        Me.RB5pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4kr
        '
        Me.RB4kr.Location = New System.Drawing.Point(604, 224)
        Me.RB4kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4kr.Name = "RB4kr"
        Me.RB4kr.Size = New System.Drawing.Size(25, 22)
        Me.RB4kr.TabIndex = 86
        Me.RB4kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4kryds
        '
        Me.RB4kryds.Location = New System.Drawing.Point(631, 224)
        Me.RB4kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4kryds.Name = "RB4kryds"
        Me.RB4kryds.Size = New System.Drawing.Size(44, 22)
        Me.RB4kryds.TabIndex = 87
        Me.RB4kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5kr
        '
        Me.RB5kr.Location = New System.Drawing.Point(604, 250)
        Me.RB5kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5kr.Name = "RB5kr"
        Me.RB5kr.Size = New System.Drawing.Size(25, 22)
        Me.RB5kr.TabIndex = 99
        Me.RB5kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5kryds
        '
        Me.RB5kryds.Location = New System.Drawing.Point(631, 250)
        Me.RB5kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5kryds.Name = "RB5kryds"
        Me.RB5kryds.Size = New System.Drawing.Size(44, 22)
        Me.RB5kryds.TabIndex = 100
        Me.RB5kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4rec
        '
        Me.RB4rec.Location = New System.Drawing.Point(484, 224)
        Me.RB4rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4rec.Name = "RB4rec"
        Me.RB4rec.Size = New System.Drawing.Size(36, 22)
        Me.RB4rec.TabIndex = 84
        Me.RB4rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4ryds
        '
        Me.RB4ryds.Location = New System.Drawing.Point(521, 224)
        Me.RB4ryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4ryds.Name = "RB4ryds"
        Me.RB4ryds.Size = New System.Drawing.Size(44, 22)
        Me.RB4ryds.TabIndex = 85
        Me.RB4ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5rec
        '
        Me.RB5rec.Location = New System.Drawing.Point(484, 250)
        Me.RB5rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5rec.Name = "RB5rec"
        Me.RB5rec.Size = New System.Drawing.Size(36, 22)
        Me.RB5rec.TabIndex = 97
        Me.RB5rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5ryds
        '
        Me.RB5ryds.Location = New System.Drawing.Point(521, 250)
        Me.RB5ryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5ryds.Name = "RB5ryds"
        Me.RB5ryds.Size = New System.Drawing.Size(44, 22)
        Me.RB5ryds.TabIndex = 98
        Me.RB5ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5style
        '
        Me.RB5style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB5style.FormattingEnabled = True
        Me.RB5style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB5style.Location = New System.Drawing.Point(379, 249)
        Me.RB5style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5style.Name = "RB5style"
        Me.RB5style.Size = New System.Drawing.Size(103, 24)
        Me.RB5style.TabIndex = 96
        '
        'RB4style
        '
        Me.RB4style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB4style.FormattingEnabled = True
        Me.RB4style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB4style.Location = New System.Drawing.Point(379, 223)
        Me.RB4style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4style.Name = "RB4style"
        Me.RB4style.Size = New System.Drawing.Size(103, 24)
        Me.RB4style.TabIndex = 83
        '
        'RB4fml
        '
        Me.RB4fml.Location = New System.Drawing.Point(317, 223)
        Me.RB4fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4fml.Name = "RB4fml"
        Me.RB4fml.Size = New System.Drawing.Size(25, 22)
        Me.RB4fml.TabIndex = 82
        Me.RB4fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5fml
        '
        Me.RB5fml.Location = New System.Drawing.Point(317, 249)
        Me.RB5fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5fml.Name = "RB5fml"
        Me.RB5fml.Size = New System.Drawing.Size(25, 22)
        Me.RB5fml.TabIndex = 95
        Me.RB5fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5notes
        '
        Me.RB5notes.Location = New System.Drawing.Point(816, 250)
        Me.RB5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5notes.Name = "RB5notes"
        Me.RB5notes.Size = New System.Drawing.Size(209, 22)
        Me.RB5notes.TabIndex = 103
        '
        'RB4notes
        '
        Me.RB4notes.Location = New System.Drawing.Point(816, 224)
        Me.RB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4notes.Name = "RB4notes"
        Me.RB4notes.Size = New System.Drawing.Size(209, 22)
        Me.RB4notes.TabIndex = 90
        '
        'RB4name
        '
        Me.RB4name.Location = New System.Drawing.Point(31, 223)
        Me.RB4name.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4name.Name = "RB4name"
        Me.RB4name.Size = New System.Drawing.Size(199, 22)
        Me.RB4name.TabIndex = 79
        '
        'RB4car
        '
        Me.RB4car.Location = New System.Drawing.Point(233, 223)
        Me.RB4car.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4car.Name = "RB4car"
        Me.RB4car.Size = New System.Drawing.Size(36, 22)
        Me.RB4car.TabIndex = 80
        Me.RB4car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4yds
        '
        Me.RB4yds.Location = New System.Drawing.Point(271, 223)
        Me.RB4yds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4yds.Name = "RB4yds"
        Me.RB4yds.Size = New System.Drawing.Size(45, 22)
        Me.RB4yds.TabIndex = 81
        Me.RB4yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5name
        '
        Me.RB5name.Location = New System.Drawing.Point(31, 249)
        Me.RB5name.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5name.Name = "RB5name"
        Me.RB5name.Size = New System.Drawing.Size(199, 22)
        Me.RB5name.TabIndex = 92
        '
        'RB5car
        '
        Me.RB5car.Location = New System.Drawing.Point(233, 249)
        Me.RB5car.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5car.Name = "RB5car"
        Me.RB5car.Size = New System.Drawing.Size(36, 22)
        Me.RB5car.TabIndex = 93
        Me.RB5car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5yds
        '
        Me.RB5yds.Location = New System.Drawing.Point(271, 249)
        Me.RB5yds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5yds.Name = "RB5yds"
        Me.RB5yds.Size = New System.Drawing.Size(45, 22)
        Me.RB5yds.TabIndex = 94
        Me.RB5yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(743, 130)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(34, 15)
        Me.Label123.TabIndex = 537
        Me.Label123.Text = "YDS"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(715, 130)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(26, 15)
        Me.Label124.TabIndex = 536
        Me.Label124.Text = "PR"
        '
        'RB1pr
        '
        Me.RB1pr.Location = New System.Drawing.Point(713, 146)
        Me.RB1pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1pr.Name = "RB1pr"
        Me.RB1pr.Size = New System.Drawing.Size(25, 22)
        Me.RB1pr.TabIndex = 49
        Me.RB1pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1pryds
        '
        Me.RB1pryds.Location = New System.Drawing.Point(740, 146)
        Me.RB1pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1pryds.Name = "RB1pryds"
        Me.RB1pryds.Size = New System.Drawing.Size(36, 22)
        Me.RB1pryds.TabIndex = 50
        Me.RB1pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2pr
        '
        Me.RB2pr.Location = New System.Drawing.Point(713, 172)
        Me.RB2pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2pr.Name = "RB2pr"
        Me.RB2pr.Size = New System.Drawing.Size(25, 22)
        Me.RB2pr.TabIndex = 62
        Me.RB2pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2pryds
        '
        Me.RB2pryds.Location = New System.Drawing.Point(740, 172)
        Me.RB2pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2pryds.Name = "RB2pryds"
        Me.RB2pryds.Size = New System.Drawing.Size(36, 22)
        Me.RB2pryds.TabIndex = 63
        Me.RB2pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3pr
        '
        Me.RB3pr.Location = New System.Drawing.Point(713, 198)
        Me.RB3pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3pr.Name = "RB3pr"
        Me.RB3pr.Size = New System.Drawing.Size(25, 22)
        Me.RB3pr.TabIndex = 75
        Me.RB3pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3pryds
        '
        Me.RB3pryds.Location = New System.Drawing.Point(740, 198)
        Me.RB3pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3pryds.Name = "RB3pryds"
        Me.RB3pryds.Size = New System.Drawing.Size(36, 22)
        Me.RB3pryds.TabIndex = 76
        Me.RB3pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(636, 130)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(34, 15)
        Me.Label121.TabIndex = 529
        Me.Label121.Text = "YDS"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(605, 130)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(26, 15)
        Me.Label122.TabIndex = 528
        Me.Label122.Text = "KR"
        '
        'RB1kr
        '
        Me.RB1kr.Location = New System.Drawing.Point(604, 146)
        Me.RB1kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1kr.Name = "RB1kr"
        Me.RB1kr.Size = New System.Drawing.Size(25, 22)
        Me.RB1kr.TabIndex = 47
        Me.RB1kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1kryds
        '
        Me.RB1kryds.Location = New System.Drawing.Point(631, 146)
        Me.RB1kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1kryds.Name = "RB1kryds"
        Me.RB1kryds.Size = New System.Drawing.Size(44, 22)
        Me.RB1kryds.TabIndex = 48
        Me.RB1kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2kr
        '
        Me.RB2kr.Location = New System.Drawing.Point(604, 172)
        Me.RB2kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2kr.Name = "RB2kr"
        Me.RB2kr.Size = New System.Drawing.Size(25, 22)
        Me.RB2kr.TabIndex = 60
        Me.RB2kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2kryds
        '
        Me.RB2kryds.Location = New System.Drawing.Point(631, 172)
        Me.RB2kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2kryds.Name = "RB2kryds"
        Me.RB2kryds.Size = New System.Drawing.Size(44, 22)
        Me.RB2kryds.TabIndex = 61
        Me.RB2kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3kr
        '
        Me.RB3kr.Location = New System.Drawing.Point(604, 198)
        Me.RB3kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3kr.Name = "RB3kr"
        Me.RB3kr.Size = New System.Drawing.Size(25, 22)
        Me.RB3kr.TabIndex = 73
        Me.RB3kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3kryds
        '
        Me.RB3kryds.Location = New System.Drawing.Point(631, 198)
        Me.RB3kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3kryds.Name = "RB3kryds"
        Me.RB3kryds.Size = New System.Drawing.Size(44, 22)
        Me.RB3kryds.TabIndex = 74
        Me.RB3kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(531, 130)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(34, 15)
        Me.Label113.TabIndex = 521
        Me.Label113.Text = "YDS"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(485, 130)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(35, 15)
        Me.Label120.TabIndex = 520
        Me.Label120.Text = "REC"
        '
        'RB1rec
        '
        Me.RB1rec.Location = New System.Drawing.Point(484, 146)
        Me.RB1rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1rec.Name = "RB1rec"
        Me.RB1rec.Size = New System.Drawing.Size(36, 22)
        Me.RB1rec.TabIndex = 45
        Me.RB1rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1ryds
        '
        Me.RB1ryds.Location = New System.Drawing.Point(521, 146)
        Me.RB1ryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1ryds.Name = "RB1ryds"
        Me.RB1ryds.Size = New System.Drawing.Size(44, 22)
        Me.RB1ryds.TabIndex = 46
        Me.RB1ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2rec
        '
        Me.RB2rec.Location = New System.Drawing.Point(484, 172)
        Me.RB2rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2rec.Name = "RB2rec"
        Me.RB2rec.Size = New System.Drawing.Size(36, 22)
        Me.RB2rec.TabIndex = 58
        Me.RB2rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2ryds
        '
        Me.RB2ryds.Location = New System.Drawing.Point(521, 172)
        Me.RB2ryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2ryds.Name = "RB2ryds"
        Me.RB2ryds.Size = New System.Drawing.Size(44, 22)
        Me.RB2ryds.TabIndex = 59
        Me.RB2ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3rec
        '
        Me.RB3rec.Location = New System.Drawing.Point(484, 198)
        Me.RB3rec.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3rec.Name = "RB3rec"
        Me.RB3rec.Size = New System.Drawing.Size(36, 22)
        Me.RB3rec.TabIndex = 71
        Me.RB3rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3ryds
        '
        Me.RB3ryds.Location = New System.Drawing.Point(521, 198)
        Me.RB3ryds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3ryds.Name = "RB3ryds"
        Me.RB3ryds.Size = New System.Drawing.Size(44, 22)
        Me.RB3ryds.TabIndex = 72
        Me.RB3ryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3style
        '
        Me.RB3style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB3style.FormattingEnabled = True
        Me.RB3style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB3style.Location = New System.Drawing.Point(379, 197)
        Me.RB3style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3style.Name = "RB3style"
        Me.RB3style.Size = New System.Drawing.Size(103, 24)
        Me.RB3style.TabIndex = 70
        '
        'RB2style
        '
        Me.RB2style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB2style.FormattingEnabled = True
        Me.RB2style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB2style.Location = New System.Drawing.Point(379, 171)
        Me.RB2style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2style.Name = "RB2style"
        Me.RB2style.Size = New System.Drawing.Size(103, 24)
        Me.RB2style.TabIndex = 57
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(405, 129)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 15)
        Me.Label56.TabIndex = 511
        Me.Label56.Text = "STYLE"
        Me.Label56.Visible = False
        '
        'RB1style
        '
        Me.RB1style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB1style.FormattingEnabled = True
        Me.RB1style.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RB1style.Location = New System.Drawing.Point(379, 145)
        Me.RB1style.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1style.Name = "RB1style"
        Me.RB1style.Size = New System.Drawing.Size(103, 24)
        Me.RB1style.TabIndex = 44
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(313, 129)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 15)
        Me.Label53.TabIndex = 509
        Me.Label53.Text = "FML"
        '
        'RB1fml
        '
        Me.RB1fml.Location = New System.Drawing.Point(317, 145)
        Me.RB1fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1fml.Name = "RB1fml"
        Me.RB1fml.Size = New System.Drawing.Size(25, 22)
        Me.RB1fml.TabIndex = 43
        Me.RB1fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2fml
        '
        Me.RB2fml.Location = New System.Drawing.Point(317, 171)
        Me.RB2fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2fml.Name = "RB2fml"
        Me.RB2fml.Size = New System.Drawing.Size(25, 22)
        Me.RB2fml.TabIndex = 56
        Me.RB2fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3fml
        '
        Me.RB3fml.Location = New System.Drawing.Point(317, 197)
        Me.RB3fml.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3fml.Name = "RB3fml"
        Me.RB3fml.Size = New System.Drawing.Size(25, 22)
        Me.RB3fml.TabIndex = 69
        Me.RB3fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4mob
        '
        Me.QB4mob.AutoSize = True
        Me.QB4mob.Location = New System.Drawing.Point(548, 106)
        Me.QB4mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4mob.Name = "QB4mob"
        Me.QB4mob.Size = New System.Drawing.Size(18, 17)
        Me.QB4mob.TabIndex = 37
        Me.QB4mob.UseVisualStyleBackColor = True
        '
        'QB3mob
        '
        Me.QB3mob.AutoSize = True
        Me.QB3mob.Location = New System.Drawing.Point(548, 81)
        Me.QB3mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3mob.Name = "QB3mob"
        Me.QB3mob.Size = New System.Drawing.Size(18, 17)
        Me.QB3mob.TabIndex = 27
        Me.QB3mob.UseVisualStyleBackColor = True
        '
        'QB3car
        '
        Me.QB3car.Location = New System.Drawing.Point(421, 76)
        Me.QB3car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3car.Name = "QB3car"
        Me.QB3car.Size = New System.Drawing.Size(36, 22)
        Me.QB3car.TabIndex = 25
        Me.QB3car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3caryds
        '
        Me.QB3caryds.Location = New System.Drawing.Point(459, 76)
        Me.QB3caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3caryds.Name = "QB3caryds"
        Me.QB3caryds.Size = New System.Drawing.Size(44, 22)
        Me.QB3caryds.TabIndex = 26
        Me.QB3caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4car
        '
        Me.QB4car.Location = New System.Drawing.Point(421, 102)
        Me.QB4car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4car.Name = "QB4car"
        Me.QB4car.Size = New System.Drawing.Size(36, 22)
        Me.QB4car.TabIndex = 35
        Me.QB4car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4caryds
        '
        Me.QB4caryds.Location = New System.Drawing.Point(459, 102)
        Me.QB4caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4caryds.Name = "QB4caryds"
        Me.QB4caryds.Size = New System.Drawing.Size(44, 22)
        Me.QB4caryds.TabIndex = 36
        Me.QB4caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4notes
        '
        Me.QB4notes.Location = New System.Drawing.Point(573, 102)
        Me.QB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4notes.Name = "QB4notes"
        Me.QB4notes.Size = New System.Drawing.Size(209, 22)
        Me.QB4notes.TabIndex = 38
        '
        'QB3notes
        '
        Me.QB3notes.Location = New System.Drawing.Point(573, 76)
        Me.QB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3notes.Name = "QB3notes"
        Me.QB3notes.Size = New System.Drawing.Size(209, 22)
        Me.QB3notes.TabIndex = 28
        '
        'QB3name
        '
        Me.QB3name.Location = New System.Drawing.Point(31, 76)
        Me.QB3name.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3name.Name = "QB3name"
        Me.QB3name.Size = New System.Drawing.Size(199, 22)
        Me.QB3name.TabIndex = 20
        '
        'QB3comp
        '
        Me.QB3comp.Location = New System.Drawing.Point(233, 76)
        Me.QB3comp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3comp.Name = "QB3comp"
        Me.QB3comp.Size = New System.Drawing.Size(36, 22)
        Me.QB3comp.TabIndex = 21
        Me.QB3comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3att
        '
        Me.QB3att.Location = New System.Drawing.Point(271, 76)
        Me.QB3att.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3att.Name = "QB3att"
        Me.QB3att.Size = New System.Drawing.Size(36, 22)
        Me.QB3att.TabIndex = 22
        Me.QB3att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3td
        '
        Me.QB3td.Location = New System.Drawing.Point(341, 76)
        Me.QB3td.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3td.Name = "QB3td"
        Me.QB3td.Size = New System.Drawing.Size(25, 22)
        Me.QB3td.TabIndex = 23
        Me.QB3td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3int
        '
        Me.QB3int.Location = New System.Drawing.Point(368, 76)
        Me.QB3int.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3int.Name = "QB3int"
        Me.QB3int.Size = New System.Drawing.Size(25, 22)
        Me.QB3int.TabIndex = 24
        Me.QB3int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4name
        '
        Me.QB4name.Location = New System.Drawing.Point(31, 102)
        Me.QB4name.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4name.Name = "QB4name"
        Me.QB4name.Size = New System.Drawing.Size(199, 22)
        Me.QB4name.TabIndex = 30
        '
        'QB4comp
        '
        Me.QB4comp.Location = New System.Drawing.Point(233, 102)
        Me.QB4comp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4comp.Name = "QB4comp"
        Me.QB4comp.Size = New System.Drawing.Size(36, 22)
        Me.QB4comp.TabIndex = 31
        Me.QB4comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4att
        '
        Me.QB4att.Location = New System.Drawing.Point(271, 102)
        Me.QB4att.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4att.Name = "QB4att"
        Me.QB4att.Size = New System.Drawing.Size(36, 22)
        Me.QB4att.TabIndex = 32
        Me.QB4att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4td
        '
        Me.QB4td.Location = New System.Drawing.Point(341, 102)
        Me.QB4td.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4td.Name = "QB4td"
        Me.QB4td.Size = New System.Drawing.Size(25, 22)
        Me.QB4td.TabIndex = 33
        Me.QB4td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4int
        '
        Me.QB4int.Location = New System.Drawing.Point(368, 102)
        Me.QB4int.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4int.Name = "QB4int"
        Me.QB4int.Size = New System.Drawing.Size(25, 22)
        Me.QB4int.TabIndex = 34
        Me.QB4int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2mob
        '
        Me.QB2mob.AutoSize = True
        Me.QB2mob.Location = New System.Drawing.Point(548, 54)
        Me.QB2mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2mob.Name = "QB2mob"
        Me.QB2mob.Size = New System.Drawing.Size(18, 17)
        Me.QB2mob.TabIndex = 17
        Me.QB2mob.UseVisualStyleBackColor = True
        '
        'QB1mob
        '
        Me.QB1mob.AutoSize = True
        Me.QB1mob.Location = New System.Drawing.Point(548, 30)
        Me.QB1mob.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1mob.Name = "QB1mob"
        Me.QB1mob.Size = New System.Drawing.Size(18, 17)
        Me.QB1mob.TabIndex = 7
        Me.QB1mob.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(536, 10)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 15)
        Me.Label55.TabIndex = 485
        Me.Label55.Text = "MOB"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(464, 9)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 15)
        Me.Label21.TabIndex = 484
        Me.Label21.Text = "YDS"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(421, 9)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 15)
        Me.Label52.TabIndex = 483
        Me.Label52.Text = "CAR"
        '
        'QB1car
        '
        Me.QB1car.Location = New System.Drawing.Point(421, 25)
        Me.QB1car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1car.Name = "QB1car"
        Me.QB1car.Size = New System.Drawing.Size(36, 22)
        Me.QB1car.TabIndex = 5
        Me.QB1car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1caryds
        '
        Me.QB1caryds.Location = New System.Drawing.Point(459, 25)
        Me.QB1caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1caryds.Name = "QB1caryds"
        Me.QB1caryds.Size = New System.Drawing.Size(44, 22)
        Me.QB1caryds.TabIndex = 6
        Me.QB1caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2car
        '
        Me.QB2car.Location = New System.Drawing.Point(421, 50)
        Me.QB2car.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2car.Name = "QB2car"
        Me.QB2car.Size = New System.Drawing.Size(36, 22)
        Me.QB2car.TabIndex = 15
        Me.QB2car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2caryds
        '
        Me.QB2caryds.Location = New System.Drawing.Point(459, 50)
        Me.QB2caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2caryds.Name = "QB2caryds"
        Me.QB2caryds.Size = New System.Drawing.Size(44, 22)
        Me.QB2caryds.TabIndex = 16
        Me.QB2caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(832, 130)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(139, 15)
        Me.Label47.TabIndex = 127
        Me.Label47.Text = "Notes for Mouseover"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(277, 129)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 15)
        Me.Label46.TabIndex = 126
        Me.Label46.Text = "YDS"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(232, 129)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 15)
        Me.Label45.TabIndex = 125
        Me.Label45.Text = "CAR"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(603, 9)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(139, 15)
        Me.Label44.TabIndex = 124
        Me.Label44.Text = "Notes for Mouseover"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(369, 9)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 15)
        Me.Label43.TabIndex = 123
        Me.Label43.Text = "IN"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(344, 9)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(25, 15)
        Me.Label42.TabIndex = 122
        Me.Label42.Text = "TD"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(273, 9)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 15)
        Me.Label41.TabIndex = 121
        Me.Label41.Text = "ATT"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(233, 9)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 15)
        Me.Label40.TabIndex = 120
        Me.Label40.Text = "COM"
        '
        'RB3notes
        '
        Me.RB3notes.Location = New System.Drawing.Point(816, 198)
        Me.RB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3notes.Name = "RB3notes"
        Me.RB3notes.Size = New System.Drawing.Size(209, 22)
        Me.RB3notes.TabIndex = 77
        '
        'RB2notes
        '
        Me.RB2notes.Location = New System.Drawing.Point(816, 172)
        Me.RB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2notes.Name = "RB2notes"
        Me.RB2notes.Size = New System.Drawing.Size(209, 22)
        Me.RB2notes.TabIndex = 64
        '
        'RB1notes
        '
        Me.RB1notes.Location = New System.Drawing.Point(816, 146)
        Me.RB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1notes.Name = "RB1notes"
        Me.RB1notes.Size = New System.Drawing.Size(209, 22)
        Me.RB1notes.TabIndex = 51
        '
        'QB2notes
        '
        Me.QB2notes.Location = New System.Drawing.Point(573, 50)
        Me.QB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2notes.Name = "QB2notes"
        Me.QB2notes.Size = New System.Drawing.Size(209, 22)
        Me.QB2notes.TabIndex = 18
        '
        'QB1notes
        '
        Me.QB1notes.Location = New System.Drawing.Point(573, 25)
        Me.QB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1notes.Name = "QB1notes"
        Me.QB1notes.Size = New System.Drawing.Size(209, 22)
        Me.QB1notes.TabIndex = 8
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage5.Controls.Add(Me.Label140)
        Me.TabPage5.Controls.Add(Me.Label139)
        Me.TabPage5.Controls.Add(Me.Label136)
        Me.TabPage5.Controls.Add(Me.OLnamesandstats)
        Me.TabPage5.Controls.Add(Me.OLstats)
        Me.TabPage5.Controls.Add(Me.Label137)
        Me.TabPage5.Controls.Add(Me.OLnames)
        Me.TabPage5.Controls.Add(Me.Label138)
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
        Me.Label140.Size = New System.Drawing.Size(896, 204)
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
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(795, 64)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(161, 30)
        Me.Label138.TabIndex = 824
        Me.Label138.Text = "Rookies: Estimate stats " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Randomize"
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
    End Sub

End Class
