Partial Class TeamEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.WR6recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6recrat.Name = "WR6recrat"
        Me.WR6recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR6recrat.TabIndex = 148
        '
        'WR6run
        '
        Me.WR6run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR6run.FormattingEnabled = True
        Me.WR6run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR6run.Location = New System.Drawing.Point(276, 422)
        Me.WR6run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6run.Name = "WR6run"
        Me.WR6run.Size = New System.Drawing.Size(75, 24)
        Me.WR6run.TabIndex = 144
        '
        'WR5pr
        '
        Me.WR5pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR5pr.FormattingEnabled = True
        Me.WR5pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR5pr.Location = New System.Drawing.Point(723, 396)
        Me.WR5pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5pr.Name = "WR5pr"
        Me.WR5pr.Size = New System.Drawing.Size(75, 24)
        Me.WR5pr.TabIndex = 139
        '
        'WR5kr
        '
        Me.WR5kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR5kr.FormattingEnabled = True
        Me.WR5kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR5kr.Location = New System.Drawing.Point(639, 396)
        Me.WR5kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5kr.Name = "WR5kr"
        Me.WR5kr.Size = New System.Drawing.Size(75, 24)
        Me.WR5kr.TabIndex = 138
        '
        'WR5recrat
        '
        Me.WR5recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR5recrat.FormattingEnabled = True
        Me.WR5recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR5recrat.Location = New System.Drawing.Point(543, 396)
        Me.WR5recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5recrat.Name = "WR5recrat"
        Me.WR5recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR5recrat.TabIndex = 137
        '
        'WR5run
        '
        Me.WR5run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR5run.FormattingEnabled = True
        Me.WR5run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR5run.Location = New System.Drawing.Point(276, 396)
        Me.WR5run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5run.Name = "WR5run"
        Me.WR5run.Size = New System.Drawing.Size(75, 24)
        Me.WR5run.TabIndex = 133
        '
        'WR4pr
        '
        Me.WR4pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR4pr.FormattingEnabled = True
        Me.WR4pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR4pr.Location = New System.Drawing.Point(723, 370)
        Me.WR4pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4pr.Name = "WR4pr"
        Me.WR4pr.Size = New System.Drawing.Size(75, 24)
        Me.WR4pr.TabIndex = 128
        '
        'WR4kr
        '
        Me.WR4kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR4kr.FormattingEnabled = True
        Me.WR4kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR4kr.Location = New System.Drawing.Point(639, 370)
        Me.WR4kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4kr.Name = "WR4kr"
        Me.WR4kr.Size = New System.Drawing.Size(75, 24)
        Me.WR4kr.TabIndex = 127
        '
        'WR4recrat
        '
        Me.WR4recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR4recrat.FormattingEnabled = True
        Me.WR4recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR4recrat.Location = New System.Drawing.Point(543, 370)
        Me.WR4recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4recrat.Name = "WR4recrat"
        Me.WR4recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR4recrat.TabIndex = 126
        '
        'WR4run
        '
        Me.WR4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR4run.FormattingEnabled = True
        Me.WR4run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR4run.Location = New System.Drawing.Point(276, 370)
        Me.WR4run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4run.Name = "WR4run"
        Me.WR4run.Size = New System.Drawing.Size(75, 24)
        Me.WR4run.TabIndex = 122
        '
        'WR3pr
        '
        Me.WR3pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR3pr.FormattingEnabled = True
        Me.WR3pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR3pr.Location = New System.Drawing.Point(723, 345)
        Me.WR3pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3pr.Name = "WR3pr"
        Me.WR3pr.Size = New System.Drawing.Size(75, 24)
        Me.WR3pr.TabIndex = 117
        '
        'WR3kr
        '
        Me.WR3kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR3kr.FormattingEnabled = True
        Me.WR3kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR3kr.Location = New System.Drawing.Point(639, 345)
        Me.WR3kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3kr.Name = "WR3kr"
        Me.WR3kr.Size = New System.Drawing.Size(75, 24)
        Me.WR3kr.TabIndex = 116
        '
        'WR3recrat
        '
        Me.WR3recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR3recrat.FormattingEnabled = True
        Me.WR3recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR3recrat.Location = New System.Drawing.Point(543, 345)
        Me.WR3recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3recrat.Name = "WR3recrat"
        Me.WR3recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR3recrat.TabIndex = 115
        '
        'WR3run
        '
        Me.WR3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR3run.FormattingEnabled = True
        Me.WR3run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR3run.Location = New System.Drawing.Point(276, 345)
        Me.WR3run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3run.Name = "WR3run"
        Me.WR3run.Size = New System.Drawing.Size(75, 24)
        Me.WR3run.TabIndex = 111
        '
        'WR2pr
        '
        Me.WR2pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR2pr.FormattingEnabled = True
        Me.WR2pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR2pr.Location = New System.Drawing.Point(723, 319)
        Me.WR2pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2pr.Name = "WR2pr"
        Me.WR2pr.Size = New System.Drawing.Size(75, 24)
        Me.WR2pr.TabIndex = 106
        '
        'WR2kr
        '
        Me.WR2kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR2kr.FormattingEnabled = True
        Me.WR2kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR2kr.Location = New System.Drawing.Point(639, 319)
        Me.WR2kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2kr.Name = "WR2kr"
        Me.WR2kr.Size = New System.Drawing.Size(75, 24)
        Me.WR2kr.TabIndex = 105
        '
        'WR2recrat
        '
        Me.WR2recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR2recrat.FormattingEnabled = True
        Me.WR2recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR2recrat.Location = New System.Drawing.Point(543, 319)
        Me.WR2recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2recrat.Name = "WR2recrat"
        Me.WR2recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR2recrat.TabIndex = 104
        '
        'WR2run
        '
        Me.WR2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR2run.FormattingEnabled = True
        Me.WR2run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR2run.Location = New System.Drawing.Point(276, 319)
        Me.WR2run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2run.Name = "WR2run"
        Me.WR2run.Size = New System.Drawing.Size(75, 24)
        Me.WR2run.TabIndex = 100
        '
        'WR1pr
        '
        Me.WR1pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR1pr.FormattingEnabled = True
        Me.WR1pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR1pr.Location = New System.Drawing.Point(723, 293)
        Me.WR1pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1pr.Name = "WR1pr"
        Me.WR1pr.Size = New System.Drawing.Size(75, 24)
        Me.WR1pr.TabIndex = 95
        '
        'WR1kr
        '
        Me.WR1kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR1kr.FormattingEnabled = True
        Me.WR1kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR1kr.Location = New System.Drawing.Point(639, 293)
        Me.WR1kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1kr.Name = "WR1kr"
        Me.WR1kr.Size = New System.Drawing.Size(75, 24)
        Me.WR1kr.TabIndex = 94
        '
        'WR1recrat
        '
        Me.WR1recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR1recrat.FormattingEnabled = True
        Me.WR1recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR1recrat.Location = New System.Drawing.Point(543, 293)
        Me.WR1recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1recrat.Name = "WR1recrat"
        Me.WR1recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR1recrat.TabIndex = 93
        '
        'WR1run
        '
        Me.WR1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR1run.FormattingEnabled = True
        Me.WR1run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR1run.Location = New System.Drawing.Point(276, 293)
        Me.WR1run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1run.Name = "WR1run"
        Me.WR1run.Size = New System.Drawing.Size(75, 24)
        Me.WR1run.TabIndex = 89
        '
        'RB5pr
        '
        Me.RB5pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB5pr.FormattingEnabled = True
        Me.RB5pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB5pr.Location = New System.Drawing.Point(723, 245)
        Me.RB5pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5pr.Name = "RB5pr"
        Me.RB5pr.Size = New System.Drawing.Size(75, 24)
        Me.RB5pr.TabIndex = 84
        '
        'RB5kr
        '
        Me.RB5kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB5kr.FormattingEnabled = True
        Me.RB5kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB5kr.Location = New System.Drawing.Point(639, 245)
        Me.RB5kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5kr.Name = "RB5kr"
        Me.RB5kr.Size = New System.Drawing.Size(75, 24)
        Me.RB5kr.TabIndex = 83
        '
        'RB5recrat
        '
        Me.RB5recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB5recrat.FormattingEnabled = True
        Me.RB5recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.RB5recrat.Location = New System.Drawing.Point(543, 246)
        Me.RB5recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5recrat.Name = "RB5recrat"
        Me.RB5recrat.Size = New System.Drawing.Size(75, 24)
        Me.RB5recrat.TabIndex = 82
        '
        'RB5run
        '
        Me.RB5run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB5run.FormattingEnabled = True
        Me.RB5run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.RB5run.Location = New System.Drawing.Point(276, 246)
        Me.RB5run.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5run.Name = "RB5run"
        Me.RB5run.Size = New System.Drawing.Size(75, 24)
        Me.RB5run.TabIndex = 78
        '
        'RB4pr
        '
        Me.RB4pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB4pr.FormattingEnabled = True
        Me.RB4pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB4pr.Location = New System.Drawing.Point(723, 220)
        Me.RB4pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4pr.Name = "RB4pr"
        Me.RB4pr.Size = New System.Drawing.Size(75, 24)
        Me.RB4pr.TabIndex = 73
        '
        'RB4kr
        '
        Me.RB4kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB4kr.FormattingEnabled = True
        Me.RB4kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB4kr.Location = New System.Drawing.Point(639, 220)
        Me.RB4kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4kr.Name = "RB4kr"
        Me.RB4kr.Size = New System.Drawing.Size(75, 24)
        Me.RB4kr.TabIndex = 72
        '
        'RB4recrat
        '
        Me.RB4recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB4recrat.FormattingEnabled = True
        Me.RB4recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.RB4recrat.Location = New System.Drawing.Point(543, 222)
        Me.RB4recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4recrat.Name = "RB4recrat"
        Me.RB4recrat.Size = New System.Drawing.Size(75, 24)
        Me.RB4recrat.TabIndex = 71
        '
        'RB4run
        '
        Me.RB4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB4run.FormattingEnabled = True
        Me.RB4run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.RB4run.Location = New System.Drawing.Point(276, 222)
        Me.RB4run.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4run.Name = "RB4run"
        Me.RB4run.Size = New System.Drawing.Size(75, 24)
        Me.RB4run.TabIndex = 67
        '
        'RB3pr
        '
        Me.RB3pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB3pr.FormattingEnabled = True
        Me.RB3pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB3pr.Location = New System.Drawing.Point(723, 196)
        Me.RB3pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3pr.Name = "RB3pr"
        Me.RB3pr.Size = New System.Drawing.Size(75, 24)
        Me.RB3pr.TabIndex = 62
        '
        'RB3kr
        '
        Me.RB3kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB3kr.FormattingEnabled = True
        Me.RB3kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB3kr.Location = New System.Drawing.Point(639, 196)
        Me.RB3kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3kr.Name = "RB3kr"
        Me.RB3kr.Size = New System.Drawing.Size(75, 24)
        Me.RB3kr.TabIndex = 61
        '
        'RB3recrat
        '
        Me.RB3recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB3recrat.FormattingEnabled = True
        Me.RB3recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.RB3recrat.Location = New System.Drawing.Point(543, 197)
        Me.RB3recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3recrat.Name = "RB3recrat"
        Me.RB3recrat.Size = New System.Drawing.Size(75, 24)
        Me.RB3recrat.TabIndex = 60
        '
        'RB3run
        '
        Me.RB3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB3run.FormattingEnabled = True
        Me.RB3run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.RB3run.Location = New System.Drawing.Point(276, 197)
        Me.RB3run.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3run.Name = "RB3run"
        Me.RB3run.Size = New System.Drawing.Size(75, 24)
        Me.RB3run.TabIndex = 56
        '
        'RB2pr
        '
        Me.RB2pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB2pr.FormattingEnabled = True
        Me.RB2pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB2pr.Location = New System.Drawing.Point(723, 170)
        Me.RB2pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2pr.Name = "RB2pr"
        Me.RB2pr.Size = New System.Drawing.Size(75, 24)
        Me.RB2pr.TabIndex = 51
        '
        'RB2kr
        '
        Me.RB2kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB2kr.FormattingEnabled = True
        Me.RB2kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB2kr.Location = New System.Drawing.Point(639, 170)
        Me.RB2kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2kr.Name = "RB2kr"
        Me.RB2kr.Size = New System.Drawing.Size(75, 24)
        Me.RB2kr.TabIndex = 50
        '
        'RB2recrat
        '
        Me.RB2recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB2recrat.FormattingEnabled = True
        Me.RB2recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.RB2recrat.Location = New System.Drawing.Point(543, 171)
        Me.RB2recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2recrat.Name = "RB2recrat"
        Me.RB2recrat.Size = New System.Drawing.Size(75, 24)
        Me.RB2recrat.TabIndex = 49
        '
        'RB2run
        '
        Me.RB2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB2run.FormattingEnabled = True
        Me.RB2run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.RB2run.Location = New System.Drawing.Point(276, 171)
        Me.RB2run.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2run.Name = "RB2run"
        Me.RB2run.Size = New System.Drawing.Size(75, 24)
        Me.RB2run.TabIndex = 45
        '
        'RB1pr
        '
        Me.RB1pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB1pr.FormattingEnabled = True
        Me.RB1pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB1pr.Location = New System.Drawing.Point(723, 144)
        Me.RB1pr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1pr.Name = "RB1pr"
        Me.RB1pr.Size = New System.Drawing.Size(75, 24)
        Me.RB1pr.TabIndex = 40
        '
        'RB1kr
        '
        Me.RB1kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB1kr.FormattingEnabled = True
        Me.RB1kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.RB1kr.Location = New System.Drawing.Point(639, 144)
        Me.RB1kr.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1kr.Name = "RB1kr"
        Me.RB1kr.Size = New System.Drawing.Size(75, 24)
        Me.RB1kr.TabIndex = 39
        '
        'RB1recrat
        '
        Me.RB1recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB1recrat.FormattingEnabled = True
        Me.RB1recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.RB1recrat.Location = New System.Drawing.Point(543, 145)
        Me.RB1recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1recrat.Name = "RB1recrat"
        Me.RB1recrat.Size = New System.Drawing.Size(75, 24)
        Me.RB1recrat.TabIndex = 38
        '
        'RB1run
        '
        Me.RB1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RB1run.FormattingEnabled = True
        Me.RB1run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.RB1run.Location = New System.Drawing.Point(276, 145)
        Me.RB1run.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1run.Name = "RB1run"
        Me.RB1run.Size = New System.Drawing.Size(75, 24)
        Me.RB1run.TabIndex = 34
        '
        'QB4run
        '
        Me.QB4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB4run.FormattingEnabled = True
        Me.QB4run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.QB4run.Location = New System.Drawing.Point(396, 101)
        Me.QB4run.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4run.Name = "QB4run"
        Me.QB4run.Size = New System.Drawing.Size(75, 24)
        Me.QB4run.TabIndex = 27
        '
        'QB4Aud
        '
        Me.QB4Aud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB4Aud.FormattingEnabled = True
        Me.QB4Aud.Items.AddRange(New Object() {"A", "B", "C"})
        Me.QB4Aud.Location = New System.Drawing.Point(324, 102)
        Me.QB4Aud.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4Aud.Name = "QB4Aud"
        Me.QB4Aud.Size = New System.Drawing.Size(55, 24)
        Me.QB4Aud.TabIndex = 26
        '
        'QB4pass
        '
        Me.QB4pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB4pass.FormattingEnabled = True
        Me.QB4pass.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "70"})
        Me.QB4pass.Location = New System.Drawing.Point(233, 101)
        Me.QB4pass.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4pass.Name = "QB4pass"
        Me.QB4pass.Size = New System.Drawing.Size(75, 24)
        Me.QB4pass.TabIndex = 25
        '
        'QB3run
        '
        Me.QB3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB3run.FormattingEnabled = True
        Me.QB3run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.QB3run.Location = New System.Drawing.Point(396, 75)
        Me.QB3run.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3run.Name = "QB3run"
        Me.QB3run.Size = New System.Drawing.Size(75, 24)
        Me.QB3run.TabIndex = 19
        '
        'QB3Aud
        '
        Me.QB3Aud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB3Aud.FormattingEnabled = True
        Me.QB3Aud.Items.AddRange(New Object() {"A", "B", "C"})
        Me.QB3Aud.Location = New System.Drawing.Point(324, 76)
        Me.QB3Aud.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3Aud.Name = "QB3Aud"
        Me.QB3Aud.Size = New System.Drawing.Size(55, 24)
        Me.QB3Aud.TabIndex = 18
        '
        'QB3pass
        '
        Me.QB3pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB3pass.FormattingEnabled = True
        Me.QB3pass.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "70"})
        Me.QB3pass.Location = New System.Drawing.Point(233, 75)
        Me.QB3pass.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3pass.Name = "QB3pass"
        Me.QB3pass.Size = New System.Drawing.Size(75, 24)
        Me.QB3pass.TabIndex = 17
        '
        'QB2run
        '
        Me.QB2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB2run.FormattingEnabled = True
        Me.QB2run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.QB2run.Location = New System.Drawing.Point(396, 49)
        Me.QB2run.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2run.Name = "QB2run"
        Me.QB2run.Size = New System.Drawing.Size(75, 24)
        Me.QB2run.TabIndex = 11
        '
        'QB2Aud
        '
        Me.QB2Aud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB2Aud.FormattingEnabled = True
        Me.QB2Aud.Items.AddRange(New Object() {"A", "B", "C"})
        Me.QB2Aud.Location = New System.Drawing.Point(324, 50)
        Me.QB2Aud.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2Aud.Name = "QB2Aud"
        Me.QB2Aud.Size = New System.Drawing.Size(55, 24)
        Me.QB2Aud.TabIndex = 10
        '
        'QB2pass
        '
        Me.QB2pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB2pass.FormattingEnabled = True
        Me.QB2pass.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "70"})
        Me.QB2pass.Location = New System.Drawing.Point(233, 49)
        Me.QB2pass.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2pass.Name = "QB2pass"
        Me.QB2pass.Size = New System.Drawing.Size(75, 24)
        Me.QB2pass.TabIndex = 9
        '
        'QB1run
        '
        Me.QB1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB1run.FormattingEnabled = True
        Me.QB1run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.QB1run.Location = New System.Drawing.Point(396, 23)
        Me.QB1run.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1run.Name = "QB1run"
        Me.QB1run.Size = New System.Drawing.Size(75, 24)
        Me.QB1run.TabIndex = 3
        '
        'QB1Aud
        '
        Me.QB1Aud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB1Aud.FormattingEnabled = True
        Me.QB1Aud.Items.AddRange(New Object() {"A", "B", "C"})
        Me.QB1Aud.Location = New System.Drawing.Point(324, 25)
        Me.QB1Aud.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1Aud.Name = "QB1Aud"
        Me.QB1Aud.Size = New System.Drawing.Size(55, 24)
        Me.QB1Aud.TabIndex = 2
        '
        'QB1pass
        '
        Me.QB1pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QB1pass.FormattingEnabled = True
        Me.QB1pass.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "70"})
        Me.QB1pass.Location = New System.Drawing.Point(233, 23)
        Me.QB1pass.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1pass.Name = "QB1pass"
        Me.QB1pass.Size = New System.Drawing.Size(75, 24)
        Me.QB1pass.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(727, 277)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 15)
        Me.Label41.TabIndex = 783
        Me.Label41.Text = "PRRAT"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(648, 277)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(52, 15)
        Me.Label43.TabIndex = 782
        Me.Label43.Text = "KRRAT"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(548, 277)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(61, 15)
        Me.Label48.TabIndex = 781
        Me.Label48.Text = "RECRAT"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(280, 276)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 15)
        Me.Label6.TabIndex = 780
        Me.Label6.Text = "RUNRAT"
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
        Me.Label109.Location = New System.Drawing.Point(816, 33)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(222, 15)
        Me.Label109.TabIndex = 777
        Me.Label109.Text = "CLICK HERE to check/uncheck all"
        '
        'ONamesandStats
        '
        Me.ONamesandStats.Location = New System.Drawing.Point(829, 97)
        Me.ONamesandStats.Margin = New System.Windows.Forms.Padding(4)
        Me.ONamesandStats.Name = "ONamesandStats"
        Me.ONamesandStats.Size = New System.Drawing.Size(205, 28)
        Me.ONamesandStats.TabIndex = 177
        Me.ONamesandStats.Text = "Names and Stats"
        Me.ONamesandStats.UseVisualStyleBackColor = True
        '
        'OStats
        '
        Me.OStats.Location = New System.Drawing.Point(932, 70)
        Me.OStats.Margin = New System.Windows.Forms.Padding(4)
        Me.OStats.Name = "OStats"
        Me.OStats.Size = New System.Drawing.Size(103, 28)
        Me.OStats.TabIndex = 176
        Me.OStats.Text = "Stats"
        Me.OStats.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(860, 53)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(139, 15)
        Me.Label104.TabIndex = 774
        Me.Label104.Text = "Randomize Checked"
        '
        'ONames
        '
        Me.ONames.Location = New System.Drawing.Point(829, 70)
        Me.ONames.Margin = New System.Windows.Forms.Padding(4)
        Me.ONames.Name = "ONames"
        Me.ONames.Size = New System.Drawing.Size(103, 28)
        Me.ONames.TabIndex = 175
        Me.ONames.Text = "Names"
        Me.ONames.UseVisualStyleBackColor = True
        '
        'RBcheck5
        '
        Me.RBcheck5.AutoSize = True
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
        'WR7exp
        '
        Me.WR7exp.Location = New System.Drawing.Point(1029, 448)
        Me.WR7exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7exp.Name = "WR7exp"
        Me.WR7exp.Size = New System.Drawing.Size(25, 22)
        Me.WR7exp.TabIndex = 163
        Me.WR7exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8exp
        '
        Me.WR8exp.Location = New System.Drawing.Point(1029, 474)
        Me.WR8exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8exp.Name = "WR8exp"
        Me.WR8exp.Size = New System.Drawing.Size(25, 22)
        Me.WR8exp.TabIndex = 174
        Me.WR8exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6exp
        '
        Me.WR6exp.Location = New System.Drawing.Point(1029, 422)
        Me.WR6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6exp.Name = "WR6exp"
        Me.WR6exp.Size = New System.Drawing.Size(25, 22)
        Me.WR6exp.TabIndex = 152
        Me.WR6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4exp
        '
        Me.WR4exp.Location = New System.Drawing.Point(1029, 370)
        Me.WR4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4exp.Name = "WR4exp"
        Me.WR4exp.Size = New System.Drawing.Size(25, 22)
        Me.WR4exp.TabIndex = 130
        Me.WR4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5exp
        '
        Me.WR5exp.Location = New System.Drawing.Point(1029, 396)
        Me.WR5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5exp.Name = "WR5exp"
        Me.WR5exp.Size = New System.Drawing.Size(25, 22)
        Me.WR5exp.TabIndex = 141
        Me.WR5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(1024, 276)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(34, 15)
        Me.Label95.TabIndex = 684
        Me.Label95.Text = "EXP"
        '
        'WR1exp
        '
        Me.WR1exp.Location = New System.Drawing.Point(1029, 293)
        Me.WR1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1exp.Name = "WR1exp"
        Me.WR1exp.Size = New System.Drawing.Size(25, 22)
        Me.WR1exp.TabIndex = 97
        Me.WR1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2exp
        '
        Me.WR2exp.Location = New System.Drawing.Point(1029, 319)
        Me.WR2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2exp.Name = "WR2exp"
        Me.WR2exp.Size = New System.Drawing.Size(25, 22)
        Me.WR2exp.TabIndex = 108
        Me.WR2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3exp
        '
        Me.WR3exp.Location = New System.Drawing.Point(1029, 345)
        Me.WR3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3exp.Name = "WR3exp"
        Me.WR3exp.Size = New System.Drawing.Size(25, 22)
        Me.WR3exp.TabIndex = 119
        Me.WR3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4exp
        '
        Me.RB4exp.Location = New System.Drawing.Point(1028, 223)
        Me.RB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4exp.Name = "RB4exp"
        Me.RB4exp.Size = New System.Drawing.Size(25, 22)
        Me.RB4exp.TabIndex = 75
        Me.RB4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5exp
        '
        Me.RB5exp.Location = New System.Drawing.Point(1028, 249)
        Me.RB5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5exp.Name = "RB5exp"
        Me.RB5exp.Size = New System.Drawing.Size(25, 22)
        Me.RB5exp.TabIndex = 86
        Me.RB5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(1024, 129)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(34, 15)
        Me.Label96.TabIndex = 678
        Me.Label96.Text = "EXP"
        '
        'RB1exp
        '
        Me.RB1exp.Location = New System.Drawing.Point(1028, 145)
        Me.RB1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1exp.Name = "RB1exp"
        Me.RB1exp.Size = New System.Drawing.Size(25, 22)
        Me.RB1exp.TabIndex = 42
        Me.RB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2exp
        '
        Me.RB2exp.Location = New System.Drawing.Point(1028, 171)
        Me.RB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2exp.Name = "RB2exp"
        Me.RB2exp.Size = New System.Drawing.Size(25, 22)
        Me.RB2exp.TabIndex = 53
        Me.RB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3exp
        '
        Me.RB3exp.Location = New System.Drawing.Point(1028, 197)
        Me.RB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3exp.Name = "RB3exp"
        Me.RB3exp.Size = New System.Drawing.Size(25, 22)
        Me.RB3exp.TabIndex = 64
        Me.RB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4exp
        '
        Me.QB4exp.Location = New System.Drawing.Point(785, 102)
        Me.QB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4exp.Name = "QB4exp"
        Me.QB4exp.Size = New System.Drawing.Size(25, 22)
        Me.QB4exp.TabIndex = 31
        Me.QB4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(781, 9)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(34, 15)
        Me.Label94.TabIndex = 673
        Me.Label94.Text = "EXP"
        '
        'QB1exp
        '
        Me.QB1exp.Location = New System.Drawing.Point(785, 25)
        Me.QB1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1exp.Name = "QB1exp"
        Me.QB1exp.Size = New System.Drawing.Size(25, 22)
        Me.QB1exp.TabIndex = 7
        Me.QB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2exp
        '
        Me.QB2exp.Location = New System.Drawing.Point(785, 50)
        Me.QB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2exp.Name = "QB2exp"
        Me.QB2exp.Size = New System.Drawing.Size(25, 22)
        Me.QB2exp.TabIndex = 15
        Me.QB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3exp
        '
        Me.QB3exp.Location = New System.Drawing.Point(785, 76)
        Me.QB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3exp.Name = "QB3exp"
        Me.QB3exp.Size = New System.Drawing.Size(25, 22)
        Me.QB3exp.TabIndex = 23
        Me.QB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7rec
        '
        Me.WR7rec.Location = New System.Drawing.Point(495, 449)
        Me.WR7rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7rec.Name = "WR7rec"
        Me.WR7rec.Size = New System.Drawing.Size(36, 22)
        Me.WR7rec.TabIndex = 158
        Me.WR7rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8rec
        '
        Me.WR8rec.Location = New System.Drawing.Point(495, 475)
        Me.WR8rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8rec.Name = "WR8rec"
        Me.WR8rec.Size = New System.Drawing.Size(36, 22)
        Me.WR8rec.TabIndex = 169
        Me.WR8rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8style
        '
        Me.WR8style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR8style.FormattingEnabled = True
        Me.WR8style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR8style.Location = New System.Drawing.Point(389, 474)
        Me.WR8style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8style.Name = "WR8style"
        Me.WR8style.Size = New System.Drawing.Size(103, 24)
        Me.WR8style.TabIndex = 168
        '
        'WR7style
        '
        Me.WR7style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR7style.FormattingEnabled = True
        Me.WR7style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR7style.Location = New System.Drawing.Point(389, 448)
        Me.WR7style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7style.Name = "WR7style"
        Me.WR7style.Size = New System.Drawing.Size(103, 24)
        Me.WR7style.TabIndex = 157
        '
        'WR7fml
        '
        Me.WR7fml.Location = New System.Drawing.Point(356, 448)
        Me.WR7fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7fml.Name = "WR7fml"
        Me.WR7fml.Size = New System.Drawing.Size(25, 22)
        Me.WR7fml.TabIndex = 156
        Me.WR7fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8fml
        '
        Me.WR8fml.Location = New System.Drawing.Point(356, 474)
        Me.WR8fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8fml.Name = "WR8fml"
        Me.WR8fml.Size = New System.Drawing.Size(25, 22)
        Me.WR8fml.TabIndex = 167
        Me.WR8fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8notes
        '
        Me.WR8notes.Location = New System.Drawing.Point(817, 474)
        Me.WR8notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8notes.Name = "WR8notes"
        Me.WR8notes.Size = New System.Drawing.Size(209, 22)
        Me.WR8notes.TabIndex = 173
        '
        'WR7notes
        '
        Me.WR7notes.Location = New System.Drawing.Point(817, 448)
        Me.WR7notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7notes.Name = "WR7notes"
        Me.WR7notes.Size = New System.Drawing.Size(209, 22)
        Me.WR7notes.TabIndex = 162
        '
        'WR7name
        '
        Me.WR7name.Location = New System.Drawing.Point(31, 448)
        Me.WR7name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7name.Name = "WR7name"
        Me.WR7name.Size = New System.Drawing.Size(199, 22)
        Me.WR7name.TabIndex = 153
        '
        'WR7car
        '
        Me.WR7car.Location = New System.Drawing.Point(233, 448)
        Me.WR7car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7car.Name = "WR7car"
        Me.WR7car.Size = New System.Drawing.Size(36, 22)
        Me.WR7car.TabIndex = 154
        Me.WR7car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8name
        '
        Me.WR8name.Location = New System.Drawing.Point(31, 474)
        Me.WR8name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8name.Name = "WR8name"
        Me.WR8name.Size = New System.Drawing.Size(199, 22)
        Me.WR8name.TabIndex = 164
        '
        'WR8car
        '
        Me.WR8car.Location = New System.Drawing.Point(233, 474)
        Me.WR8car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8car.Name = "WR8car"
        Me.WR8car.Size = New System.Drawing.Size(36, 22)
        Me.WR8car.TabIndex = 165
        Me.WR8car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6rec
        '
        Me.WR6rec.Location = New System.Drawing.Point(495, 423)
        Me.WR6rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6rec.Name = "WR6rec"
        Me.WR6rec.Size = New System.Drawing.Size(36, 22)
        Me.WR6rec.TabIndex = 147
        Me.WR6rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6style
        '
        Me.WR6style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR6style.FormattingEnabled = True
        Me.WR6style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR6style.Location = New System.Drawing.Point(389, 422)
        Me.WR6style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6style.Name = "WR6style"
        Me.WR6style.Size = New System.Drawing.Size(103, 24)
        Me.WR6style.TabIndex = 146
        '
        'WR6fml
        '
        Me.WR6fml.Location = New System.Drawing.Point(356, 422)
        Me.WR6fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6fml.Name = "WR6fml"
        Me.WR6fml.Size = New System.Drawing.Size(25, 22)
        Me.WR6fml.TabIndex = 145
        Me.WR6fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6notes
        '
        Me.WR6notes.Location = New System.Drawing.Point(817, 422)
        Me.WR6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6notes.Name = "WR6notes"
        Me.WR6notes.Size = New System.Drawing.Size(209, 22)
        Me.WR6notes.TabIndex = 151
        '
        'WR6name
        '
        Me.WR6name.Location = New System.Drawing.Point(31, 422)
        Me.WR6name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6name.Name = "WR6name"
        Me.WR6name.Size = New System.Drawing.Size(199, 22)
        Me.WR6name.TabIndex = 142
        '
        'WR6car
        '
        Me.WR6car.Location = New System.Drawing.Point(233, 422)
        Me.WR6car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6car.Name = "WR6car"
        Me.WR6car.Size = New System.Drawing.Size(36, 22)
        Me.WR6car.TabIndex = 143
        Me.WR6car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4rec
        '
        Me.WR4rec.Location = New System.Drawing.Point(495, 372)
        Me.WR4rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4rec.Name = "WR4rec"
        Me.WR4rec.Size = New System.Drawing.Size(36, 22)
        Me.WR4rec.TabIndex = 125
        Me.WR4rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5rec
        '
        Me.WR5rec.Location = New System.Drawing.Point(495, 398)
        Me.WR5rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5rec.Name = "WR5rec"
        Me.WR5rec.Size = New System.Drawing.Size(36, 22)
        Me.WR5rec.TabIndex = 136
        Me.WR5rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5style
        '
        Me.WR5style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR5style.FormattingEnabled = True
        Me.WR5style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR5style.Location = New System.Drawing.Point(389, 396)
        Me.WR5style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5style.Name = "WR5style"
        Me.WR5style.Size = New System.Drawing.Size(103, 24)
        Me.WR5style.TabIndex = 135
        '
        'WR4style
        '
        Me.WR4style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR4style.FormattingEnabled = True
        Me.WR4style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR4style.Location = New System.Drawing.Point(389, 370)
        Me.WR4style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4style.Name = "WR4style"
        Me.WR4style.Size = New System.Drawing.Size(103, 24)
        Me.WR4style.TabIndex = 124
        '
        'WR4fml
        '
        Me.WR4fml.Location = New System.Drawing.Point(356, 370)
        Me.WR4fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4fml.Name = "WR4fml"
        Me.WR4fml.Size = New System.Drawing.Size(25, 22)
        Me.WR4fml.TabIndex = 123
        Me.WR4fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5fml
        '
        Me.WR5fml.Location = New System.Drawing.Point(356, 396)
        Me.WR5fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5fml.Name = "WR5fml"
        Me.WR5fml.Size = New System.Drawing.Size(25, 22)
        Me.WR5fml.TabIndex = 134
        Me.WR5fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5notes
        '
        Me.WR5notes.Location = New System.Drawing.Point(817, 396)
        Me.WR5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5notes.Name = "WR5notes"
        Me.WR5notes.Size = New System.Drawing.Size(209, 22)
        Me.WR5notes.TabIndex = 140
        '
        'WR4notes
        '
        Me.WR4notes.Location = New System.Drawing.Point(817, 370)
        Me.WR4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4notes.Name = "WR4notes"
        Me.WR4notes.Size = New System.Drawing.Size(209, 22)
        Me.WR4notes.TabIndex = 129
        '
        'WR4name
        '
        Me.WR4name.Location = New System.Drawing.Point(31, 370)
        Me.WR4name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4name.Name = "WR4name"
        Me.WR4name.Size = New System.Drawing.Size(199, 22)
        Me.WR4name.TabIndex = 120
        '
        'WR4car
        '
        Me.WR4car.Location = New System.Drawing.Point(233, 370)
        Me.WR4car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4car.Name = "WR4car"
        Me.WR4car.Size = New System.Drawing.Size(36, 22)
        Me.WR4car.TabIndex = 121
        Me.WR4car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5name
        '
        Me.WR5name.Location = New System.Drawing.Point(31, 396)
        Me.WR5name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5name.Name = "WR5name"
        Me.WR5name.Size = New System.Drawing.Size(199, 22)
        Me.WR5name.TabIndex = 131
        '
        'WR5car
        '
        Me.WR5car.Location = New System.Drawing.Point(233, 396)
        Me.WR5car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5car.Name = "WR5car"
        Me.WR5car.Size = New System.Drawing.Size(36, 22)
        Me.WR5car.TabIndex = 132
        Me.WR5car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(496, 277)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 15)
        Me.Label57.TabIndex = 592
        Me.Label57.Text = "REC"
        '
        'WR1rec
        '
        Me.WR1rec.Location = New System.Drawing.Point(495, 294)
        Me.WR1rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1rec.Name = "WR1rec"
        Me.WR1rec.Size = New System.Drawing.Size(36, 22)
        Me.WR1rec.TabIndex = 92
        Me.WR1rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2rec
        '
        Me.WR2rec.Location = New System.Drawing.Point(495, 320)
        Me.WR2rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2rec.Name = "WR2rec"
        Me.WR2rec.Size = New System.Drawing.Size(36, 22)
        Me.WR2rec.TabIndex = 103
        Me.WR2rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3rec
        '
        Me.WR3rec.Location = New System.Drawing.Point(495, 346)
        Me.WR3rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3rec.Name = "WR3rec"
        Me.WR3rec.Size = New System.Drawing.Size(36, 22)
        Me.WR3rec.TabIndex = 114
        Me.WR3rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3style
        '
        Me.WR3style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR3style.FormattingEnabled = True
        Me.WR3style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR3style.Location = New System.Drawing.Point(389, 345)
        Me.WR3style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3style.Name = "WR3style"
        Me.WR3style.Size = New System.Drawing.Size(103, 24)
        Me.WR3style.TabIndex = 113
        '
        'WR2style
        '
        Me.WR2style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR2style.FormattingEnabled = True
        Me.WR2style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR2style.Location = New System.Drawing.Point(389, 319)
        Me.WR2style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2style.Name = "WR2style"
        Me.WR2style.Size = New System.Drawing.Size(103, 24)
        Me.WR2style.TabIndex = 102
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(416, 276)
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
        Me.WR1style.Location = New System.Drawing.Point(389, 293)
        Me.WR1style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1style.Name = "WR1style"
        Me.WR1style.Size = New System.Drawing.Size(103, 24)
        Me.WR1style.TabIndex = 91
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(352, 276)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(35, 15)
        Me.Label125.TabIndex = 581
        Me.Label125.Text = "FML"
        '
        'WR1fml
        '
        Me.WR1fml.Location = New System.Drawing.Point(356, 293)
        Me.WR1fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1fml.Name = "WR1fml"
    End Sub

End Class
