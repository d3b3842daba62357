Partial Class TeamEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TabPage3.Controls.Add(Me.Label97)
        Me.TabPage3.Controls.Add(Me.DB1exp)
        Me.TabPage3.Controls.Add(Me.DB2exp)
        Me.TabPage3.Controls.Add(Me.DB3exp)
        Me.TabPage3.Controls.Add(Me.LB6notes)
        Me.TabPage3.Controls.Add(Me.LB6name)
        Me.TabPage3.Controls.Add(Me.LB6tkl)
        Me.TabPage3.Controls.Add(Me.LB5notes)
        Me.TabPage3.Controls.Add(Me.LB5name)
        Me.TabPage3.Controls.Add(Me.LB5tkl)
        Me.TabPage3.Controls.Add(Me.DL6notes)
        Me.TabPage3.Controls.Add(Me.DL5notes)
        Me.TabPage3.Controls.Add(Me.DL5name)
        Me.TabPage3.Controls.Add(Me.DL5tkl)
        Me.TabPage3.Controls.Add(Me.DL6name)
        Me.TabPage3.Controls.Add(Me.DL6tkl)
        Me.TabPage3.Controls.Add(Me.DB6notes)
        Me.TabPage3.Controls.Add(Me.DB5notes)
        Me.TabPage3.Controls.Add(Me.DB6tkl)
        Me.TabPage3.Controls.Add(Me.DB6name)
        Me.TabPage3.Controls.Add(Me.DB5tkl)
        Me.TabPage3.Controls.Add(Me.DB5name)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.Label117)
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.DL1notes)
        Me.TabPage3.Controls.Add(Me.DL4notes)
        Me.TabPage3.Controls.Add(Me.DL2notes)
        Me.TabPage3.Controls.Add(Me.DL3notes)
        Me.TabPage3.Controls.Add(Me.LB1notes)
        Me.TabPage3.Controls.Add(Me.LB4notes)
        Me.TabPage3.Controls.Add(Me.LB2notes)
        Me.TabPage3.Controls.Add(Me.LB3notes)
        Me.TabPage3.Controls.Add(Me.DB1notes)
        Me.TabPage3.Controls.Add(Me.DB4notes)
        Me.TabPage3.Controls.Add(Me.DB2notes)
        Me.TabPage3.Controls.Add(Me.DB3notes)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.DL3name)
        Me.TabPage3.Controls.Add(Me.DL3tkl)
        Me.TabPage3.Controls.Add(Me.DL4name)
        Me.TabPage3.Controls.Add(Me.DL4tkl)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.LB2name)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.LB2tkl)
        Me.TabPage3.Controls.Add(Me.LB3name)
        Me.TabPage3.Controls.Add(Me.LB3tkl)
        Me.TabPage3.Controls.Add(Me.LB4name)
        Me.TabPage3.Controls.Add(Me.LB4tkl)
        Me.TabPage3.Controls.Add(Me.DL1name)
        Me.TabPage3.Controls.Add(Me.DL1tkl)
        Me.TabPage3.Controls.Add(Me.DL2name)
        Me.TabPage3.Controls.Add(Me.DL2TKL)
        Me.TabPage3.Controls.Add(Me.LB1tkl)
        Me.TabPage3.Controls.Add(Me.DB1name)
        Me.TabPage3.Controls.Add(Me.LB1name)
        Me.TabPage3.Controls.Add(Me.DB1tkl)
        Me.TabPage3.Controls.Add(Me.DB4tkl)
        Me.TabPage3.Controls.Add(Me.DB2name)
        Me.TabPage3.Controls.Add(Me.DB4name)
        Me.TabPage3.Controls.Add(Me.DB2tkl)
        Me.TabPage3.Controls.Add(Me.DB3tkl)
        Me.TabPage3.Controls.Add(Me.DB3name)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "     DEFENSE     "
        '
        'DL6blitz
        '
        Me.DL6blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL6blitz.FormattingEnabled = True
        Me.DL6blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DL6blitz.Location = New System.Drawing.Point(447, 487)
        Me.DL6blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6blitz.Name = "DL6blitz"
        Me.DL6blitz.Size = New System.Drawing.Size(75, 24)
        Me.DL6blitz.TabIndex = 135
        '
        'DL6run
        '
        Me.DL6run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL6run.FormattingEnabled = True
        Me.DL6run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DL6run.Location = New System.Drawing.Point(367, 487)
        Me.DL6run.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6run.Name = "DL6run"
        Me.DL6run.Size = New System.Drawing.Size(75, 24)
        Me.DL6run.TabIndex = 134
        '
        'DL6pass
        '
        Me.DL6pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL6pass.FormattingEnabled = True
        Me.DL6pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DL6pass.Location = New System.Drawing.Point(288, 487)
        Me.DL6pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6pass.Name = "DL6pass"
        Me.DL6pass.Size = New System.Drawing.Size(75, 24)
        Me.DL6pass.TabIndex = 133
        '
        'DL5blitz
        '
        Me.DL5blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL5blitz.FormattingEnabled = True
        Me.DL5blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DL5blitz.Location = New System.Drawing.Point(447, 463)
        Me.DL5blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5blitz.Name = "DL5blitz"
        Me.DL5blitz.Size = New System.Drawing.Size(75, 24)
        Me.DL5blitz.TabIndex = 128
        '
        'DL5run
        '
        Me.DL5run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL5run.FormattingEnabled = True
        Me.DL5run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DL5run.Location = New System.Drawing.Point(367, 463)
        Me.DL5run.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5run.Name = "DL5run"
        Me.DL5run.Size = New System.Drawing.Size(75, 24)
        Me.DL5run.TabIndex = 127
        '
        'DL5pass
        '
        Me.DL5pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL5pass.FormattingEnabled = True
        Me.DL5pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DL5pass.Location = New System.Drawing.Point(288, 463)
        Me.DL5pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5pass.Name = "DL5pass"
        Me.DL5pass.Size = New System.Drawing.Size(75, 24)
        Me.DL5pass.TabIndex = 126
        '
        'DL4blitz
        '
        Me.DL4blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL4blitz.FormattingEnabled = True
        Me.DL4blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DL4blitz.Location = New System.Drawing.Point(447, 439)
        Me.DL4blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4blitz.Name = "DL4blitz"
        Me.DL4blitz.Size = New System.Drawing.Size(75, 24)
        Me.DL4blitz.TabIndex = 121
        '
        'DL4run
        '
        Me.DL4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL4run.FormattingEnabled = True
        Me.DL4run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DL4run.Location = New System.Drawing.Point(367, 439)
        Me.DL4run.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4run.Name = "DL4run"
        Me.DL4run.Size = New System.Drawing.Size(75, 24)
        Me.DL4run.TabIndex = 120
        '
        'DL4pass
        '
        Me.DL4pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL4pass.FormattingEnabled = True
        Me.DL4pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DL4pass.Location = New System.Drawing.Point(288, 439)
        Me.DL4pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4pass.Name = "DL4pass"
        Me.DL4pass.Size = New System.Drawing.Size(75, 24)
        Me.DL4pass.TabIndex = 119
        '
        'DL3blitz
        '
        Me.DL3blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL3blitz.FormattingEnabled = True
        Me.DL3blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DL3blitz.Location = New System.Drawing.Point(447, 415)
        Me.DL3blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3blitz.Name = "DL3blitz"
        Me.DL3blitz.Size = New System.Drawing.Size(75, 24)
        Me.DL3blitz.TabIndex = 114
        '
        'DL3run
        '
        Me.DL3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL3run.FormattingEnabled = True
        Me.DL3run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DL3run.Location = New System.Drawing.Point(367, 415)
        Me.DL3run.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3run.Name = "DL3run"
        Me.DL3run.Size = New System.Drawing.Size(75, 24)
        Me.DL3run.TabIndex = 113
        '
        'DL3pass
        '
        Me.DL3pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL3pass.FormattingEnabled = True
        Me.DL3pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DL3pass.Location = New System.Drawing.Point(288, 415)
        Me.DL3pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3pass.Name = "DL3pass"
        Me.DL3pass.Size = New System.Drawing.Size(75, 24)
        Me.DL3pass.TabIndex = 112
        '
        'DL2blitz
        '
        Me.DL2blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL2blitz.FormattingEnabled = True
        Me.DL2blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DL2blitz.Location = New System.Drawing.Point(447, 390)
        Me.DL2blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2blitz.Name = "DL2blitz"
        Me.DL2blitz.Size = New System.Drawing.Size(75, 24)
        Me.DL2blitz.TabIndex = 107
        '
        'DL2run
        '
        Me.DL2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL2run.FormattingEnabled = True
        Me.DL2run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DL2run.Location = New System.Drawing.Point(367, 390)
        Me.DL2run.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2run.Name = "DL2run"
        Me.DL2run.Size = New System.Drawing.Size(75, 24)
        Me.DL2run.TabIndex = 106
        '
        'DL2pass
        '
        Me.DL2pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL2pass.FormattingEnabled = True
        Me.DL2pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DL2pass.Location = New System.Drawing.Point(288, 390)
        Me.DL2pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2pass.Name = "DL2pass"
        Me.DL2pass.Size = New System.Drawing.Size(75, 24)
        Me.DL2pass.TabIndex = 105
        '
        'DL1blitz
        '
        Me.DL1blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL1blitz.FormattingEnabled = True
        Me.DL1blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DL1blitz.Location = New System.Drawing.Point(447, 366)
        Me.DL1blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1blitz.Name = "DL1blitz"
        Me.DL1blitz.Size = New System.Drawing.Size(75, 24)
        Me.DL1blitz.TabIndex = 100
        '
        'DL1run
        '
        Me.DL1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL1run.FormattingEnabled = True
        Me.DL1run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DL1run.Location = New System.Drawing.Point(367, 366)
        Me.DL1run.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1run.Name = "DL1run"
        Me.DL1run.Size = New System.Drawing.Size(75, 24)
        Me.DL1run.TabIndex = 99
        '
        'DL1pass
        '
        Me.DL1pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DL1pass.FormattingEnabled = True
        Me.DL1pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DL1pass.Location = New System.Drawing.Point(288, 366)
        Me.DL1pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1pass.Name = "DL1pass"
        Me.DL1pass.Size = New System.Drawing.Size(75, 24)
        Me.DL1pass.TabIndex = 98
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(451, 350)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(58, 15)
        Me.Label54.TabIndex = 916
        Me.Label54.Text = "BLZRAT"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(371, 350)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(63, 15)
        Me.Label62.TabIndex = 915
        Me.Label62.Text = "RUNRAT"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(289, 350)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(68, 15)
        Me.Label64.TabIndex = 914
        Me.Label64.Text = "PASSRAT"
        '
        'LB6blitz
        '
        Me.LB6blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB6blitz.FormattingEnabled = True
        Me.LB6blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.LB6blitz.Location = New System.Drawing.Point(447, 322)
        Me.LB6blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6blitz.Name = "LB6blitz"
        Me.LB6blitz.Size = New System.Drawing.Size(75, 24)
        Me.LB6blitz.TabIndex = 93
        '
        'LB6run
        '
        Me.LB6run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB6run.FormattingEnabled = True
        Me.LB6run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.LB6run.Location = New System.Drawing.Point(367, 322)
        Me.LB6run.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6run.Name = "LB6run"
        Me.LB6run.Size = New System.Drawing.Size(75, 24)
        Me.LB6run.TabIndex = 92
        '
        'LB6pass
        '
        Me.LB6pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB6pass.FormattingEnabled = True
        Me.LB6pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.LB6pass.Location = New System.Drawing.Point(288, 322)
        Me.LB6pass.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6pass.Name = "LB6pass"
        Me.LB6pass.Size = New System.Drawing.Size(75, 24)
        Me.LB6pass.TabIndex = 91
        '
        'LB5blitz
        '
        Me.LB5blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB5blitz.FormattingEnabled = True
        Me.LB5blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.LB5blitz.Location = New System.Drawing.Point(447, 298)
        Me.LB5blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5blitz.Name = "LB5blitz"
        Me.LB5blitz.Size = New System.Drawing.Size(75, 24)
        Me.LB5blitz.TabIndex = 86
        '
        'LB5run
        '
        Me.LB5run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB5run.FormattingEnabled = True
        Me.LB5run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.LB5run.Location = New System.Drawing.Point(367, 298)
        Me.LB5run.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5run.Name = "LB5run"
        Me.LB5run.Size = New System.Drawing.Size(75, 24)
        Me.LB5run.TabIndex = 85
        '
        'LB5pass
        '
        Me.LB5pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB5pass.FormattingEnabled = True
        Me.LB5pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.LB5pass.Location = New System.Drawing.Point(288, 298)
        Me.LB5pass.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5pass.Name = "LB5pass"
        Me.LB5pass.Size = New System.Drawing.Size(75, 24)
        Me.LB5pass.TabIndex = 84
        '
        'LB4blitz
        '
        Me.LB4blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB4blitz.FormattingEnabled = True
        Me.LB4blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.LB4blitz.Location = New System.Drawing.Point(447, 274)
        Me.LB4blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4blitz.Name = "LB4blitz"
        Me.LB4blitz.Size = New System.Drawing.Size(75, 24)
        Me.LB4blitz.TabIndex = 79
        '
        'LB4run
        '
        Me.LB4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB4run.FormattingEnabled = True
        Me.LB4run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.LB4run.Location = New System.Drawing.Point(367, 274)
        Me.LB4run.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4run.Name = "LB4run"
        Me.LB4run.Size = New System.Drawing.Size(75, 24)
        Me.LB4run.TabIndex = 78
        '
        'LB4pass
        '
        Me.LB4pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB4pass.FormattingEnabled = True
        Me.LB4pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.LB4pass.Location = New System.Drawing.Point(288, 274)
        Me.LB4pass.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4pass.Name = "LB4pass"
        Me.LB4pass.Size = New System.Drawing.Size(75, 24)
        Me.LB4pass.TabIndex = 77
        '
        'LB3blitz
        '
        Me.LB3blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB3blitz.FormattingEnabled = True
        Me.LB3blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.LB3blitz.Location = New System.Drawing.Point(447, 250)
        Me.LB3blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3blitz.Name = "LB3blitz"
        Me.LB3blitz.Size = New System.Drawing.Size(75, 24)
        Me.LB3blitz.TabIndex = 72
        '
        'LB3run
        '
        Me.LB3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB3run.FormattingEnabled = True
        Me.LB3run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.LB3run.Location = New System.Drawing.Point(367, 250)
        Me.LB3run.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3run.Name = "LB3run"
        Me.LB3run.Size = New System.Drawing.Size(75, 24)
        Me.LB3run.TabIndex = 71
        '
        'LB3pass
        '
        Me.LB3pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB3pass.FormattingEnabled = True
        Me.LB3pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.LB3pass.Location = New System.Drawing.Point(288, 250)
        Me.LB3pass.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3pass.Name = "LB3pass"
        Me.LB3pass.Size = New System.Drawing.Size(75, 24)
        Me.LB3pass.TabIndex = 70
        '
        'LB2blitz
        '
        Me.LB2blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB2blitz.FormattingEnabled = True
        Me.LB2blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.LB2blitz.Location = New System.Drawing.Point(447, 225)
        Me.LB2blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2blitz.Name = "LB2blitz"
        Me.LB2blitz.Size = New System.Drawing.Size(75, 24)
        Me.LB2blitz.TabIndex = 65
        '
        'LB2run
        '
        Me.LB2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB2run.FormattingEnabled = True
        Me.LB2run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.LB2run.Location = New System.Drawing.Point(367, 225)
        Me.LB2run.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2run.Name = "LB2run"
        Me.LB2run.Size = New System.Drawing.Size(75, 24)
        Me.LB2run.TabIndex = 64
        '
        'LB2pass
        '
        Me.LB2pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB2pass.FormattingEnabled = True
        Me.LB2pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.LB2pass.Location = New System.Drawing.Point(288, 225)
        Me.LB2pass.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2pass.Name = "LB2pass"
        Me.LB2pass.Size = New System.Drawing.Size(75, 24)
        Me.LB2pass.TabIndex = 63
        '
        'LB1blitz
        '
        Me.LB1blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB1blitz.FormattingEnabled = True
        Me.LB1blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.LB1blitz.Location = New System.Drawing.Point(447, 201)
        Me.LB1blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1blitz.Name = "LB1blitz"
        Me.LB1blitz.Size = New System.Drawing.Size(75, 24)
        Me.LB1blitz.TabIndex = 58
        '
        'LB1run
        '
        Me.LB1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB1run.FormattingEnabled = True
        Me.LB1run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.LB1run.Location = New System.Drawing.Point(367, 201)
        Me.LB1run.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1run.Name = "LB1run"
        Me.LB1run.Size = New System.Drawing.Size(75, 24)
        Me.LB1run.TabIndex = 57
        '
        'LB1pass
        '
        Me.LB1pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LB1pass.FormattingEnabled = True
        Me.LB1pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.LB1pass.Location = New System.Drawing.Point(288, 201)
        Me.LB1pass.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1pass.Name = "LB1pass"
        Me.LB1pass.Size = New System.Drawing.Size(75, 24)
        Me.LB1pass.TabIndex = 56
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(451, 185)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 15)
        Me.Label8.TabIndex = 895
        Me.Label8.Text = "BLZRAT"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(371, 185)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(63, 15)
        Me.Label50.TabIndex = 894
        Me.Label50.Text = "RUNRAT"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(289, 185)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(68, 15)
        Me.Label51.TabIndex = 893
        Me.Label51.Text = "PASSRAT"
        '
        'DB6blitz
        '
        Me.DB6blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB6blitz.FormattingEnabled = True
        Me.DB6blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DB6blitz.Location = New System.Drawing.Point(447, 158)
        Me.DB6blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6blitz.Name = "DB6blitz"
        Me.DB6blitz.Size = New System.Drawing.Size(75, 24)
        Me.DB6blitz.TabIndex = 49
        '
        'DB6run
        '
        Me.DB6run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB6run.FormattingEnabled = True
        Me.DB6run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DB6run.Location = New System.Drawing.Point(367, 158)
        Me.DB6run.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6run.Name = "DB6run"
        Me.DB6run.Size = New System.Drawing.Size(75, 24)
        Me.DB6run.TabIndex = 48
        '
        'DB6pass
        '
        Me.DB6pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB6pass.FormattingEnabled = True
        Me.DB6pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DB6pass.Location = New System.Drawing.Point(288, 158)
        Me.DB6pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6pass.Name = "DB6pass"
        Me.DB6pass.Size = New System.Drawing.Size(75, 24)
        Me.DB6pass.TabIndex = 47
        '
        'DB5blitz
        '
        Me.DB5blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB5blitz.FormattingEnabled = True
        Me.DB5blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DB5blitz.Location = New System.Drawing.Point(447, 133)
        Me.DB5blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5blitz.Name = "DB5blitz"
        Me.DB5blitz.Size = New System.Drawing.Size(75, 24)
        Me.DB5blitz.TabIndex = 40
        '
        'DB5run
        '
        Me.DB5run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB5run.FormattingEnabled = True
        Me.DB5run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DB5run.Location = New System.Drawing.Point(367, 133)
        Me.DB5run.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5run.Name = "DB5run"
        Me.DB5run.Size = New System.Drawing.Size(75, 24)
        Me.DB5run.TabIndex = 39
        '
        'DB5pass
        '
        Me.DB5pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB5pass.FormattingEnabled = True
        Me.DB5pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DB5pass.Location = New System.Drawing.Point(288, 133)
        Me.DB5pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5pass.Name = "DB5pass"
        Me.DB5pass.Size = New System.Drawing.Size(75, 24)
        Me.DB5pass.TabIndex = 38
        '
        'DB4blitz
        '
        Me.DB4blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB4blitz.FormattingEnabled = True
        Me.DB4blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DB4blitz.Location = New System.Drawing.Point(447, 110)
        Me.DB4blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4blitz.Name = "DB4blitz"
        Me.DB4blitz.Size = New System.Drawing.Size(75, 24)
        Me.DB4blitz.TabIndex = 31
        '
        'DB4run
        '
        Me.DB4run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB4run.FormattingEnabled = True
        Me.DB4run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DB4run.Location = New System.Drawing.Point(367, 110)
        Me.DB4run.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4run.Name = "DB4run"
        Me.DB4run.Size = New System.Drawing.Size(75, 24)
        Me.DB4run.TabIndex = 30
        '
        'DB4pass
        '
        Me.DB4pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB4pass.FormattingEnabled = True
        Me.DB4pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DB4pass.Location = New System.Drawing.Point(288, 110)
        Me.DB4pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4pass.Name = "DB4pass"
        Me.DB4pass.Size = New System.Drawing.Size(75, 24)
        Me.DB4pass.TabIndex = 29
        '
        'DB3blitz
        '
        Me.DB3blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB3blitz.FormattingEnabled = True
        Me.DB3blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DB3blitz.Location = New System.Drawing.Point(447, 85)
        Me.DB3blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3blitz.Name = "DB3blitz"
        Me.DB3blitz.Size = New System.Drawing.Size(75, 24)
        Me.DB3blitz.TabIndex = 22
        '
        'DB3run
        '
        Me.DB3run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB3run.FormattingEnabled = True
        Me.DB3run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DB3run.Location = New System.Drawing.Point(367, 85)
        Me.DB3run.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3run.Name = "DB3run"
        Me.DB3run.Size = New System.Drawing.Size(75, 24)
        Me.DB3run.TabIndex = 21
        '
        'DB3pass
        '
        Me.DB3pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB3pass.FormattingEnabled = True
        Me.DB3pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DB3pass.Location = New System.Drawing.Point(288, 85)
        Me.DB3pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3pass.Name = "DB3pass"
        Me.DB3pass.Size = New System.Drawing.Size(75, 24)
        Me.DB3pass.TabIndex = 20
        '
        'DB2blitz
        '
        Me.DB2blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB2blitz.FormattingEnabled = True
        Me.DB2blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DB2blitz.Location = New System.Drawing.Point(447, 60)
        Me.DB2blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2blitz.Name = "DB2blitz"
        Me.DB2blitz.Size = New System.Drawing.Size(75, 24)
        Me.DB2blitz.TabIndex = 13
        '
        'DB2run
        '
        Me.DB2run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB2run.FormattingEnabled = True
        Me.DB2run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DB2run.Location = New System.Drawing.Point(367, 60)
        Me.DB2run.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2run.Name = "DB2run"
        Me.DB2run.Size = New System.Drawing.Size(75, 24)
        Me.DB2run.TabIndex = 12
        '
        'DB2pass
        '
        Me.DB2pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB2pass.FormattingEnabled = True
        Me.DB2pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DB2pass.Location = New System.Drawing.Point(288, 60)
        Me.DB2pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2pass.Name = "DB2pass"
        Me.DB2pass.Size = New System.Drawing.Size(75, 24)
        Me.DB2pass.TabIndex = 11
        '
        'DB1blitz
        '
        Me.DB1blitz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB1blitz.FormattingEnabled = True
        Me.DB1blitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DB1blitz.Location = New System.Drawing.Point(447, 36)
        Me.DB1blitz.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1blitz.Name = "DB1blitz"
        Me.DB1blitz.Size = New System.Drawing.Size(75, 24)
        Me.DB1blitz.TabIndex = 4
        '
        'DB1run
        '
        Me.DB1run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB1run.FormattingEnabled = True
        Me.DB1run.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DB1run.Location = New System.Drawing.Point(367, 36)
        Me.DB1run.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1run.Name = "DB1run"
        Me.DB1run.Size = New System.Drawing.Size(75, 24)
        Me.DB1run.TabIndex = 3
        '
        'DB1pass
        '
        Me.DB1pass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB1pass.FormattingEnabled = True
        Me.DB1pass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DB1pass.Location = New System.Drawing.Point(288, 36)
        Me.DB1pass.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1pass.Name = "DB1pass"
        Me.DB1pass.Size = New System.Drawing.Size(75, 24)
        Me.DB1pass.TabIndex = 2
        '
        'DB6pr
        '
        Me.DB6pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB6pr.FormattingEnabled = True
        Me.DB6pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB6pr.Location = New System.Drawing.Point(611, 158)
        Me.DB6pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6pr.Name = "DB6pr"
        Me.DB6pr.Size = New System.Drawing.Size(75, 24)
        Me.DB6pr.TabIndex = 51
        '
        'DB6kr
        '
        Me.DB6kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB6kr.FormattingEnabled = True
        Me.DB6kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB6kr.Location = New System.Drawing.Point(532, 158)
        Me.DB6kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6kr.Name = "DB6kr"
        Me.DB6kr.Size = New System.Drawing.Size(75, 24)
        Me.DB6kr.TabIndex = 50
        '
        'DB5pr
        '
        Me.DB5pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB5pr.FormattingEnabled = True
        Me.DB5pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB5pr.Location = New System.Drawing.Point(611, 133)
        Me.DB5pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5pr.Name = "DB5pr"
        Me.DB5pr.Size = New System.Drawing.Size(75, 24)
        Me.DB5pr.TabIndex = 42
        '
        'DB5kr
        '
        Me.DB5kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB5kr.FormattingEnabled = True
        Me.DB5kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB5kr.Location = New System.Drawing.Point(532, 133)
        Me.DB5kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5kr.Name = "DB5kr"
        Me.DB5kr.Size = New System.Drawing.Size(75, 24)
        Me.DB5kr.TabIndex = 41
        '
        'DB4pr
        '
        Me.DB4pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB4pr.FormattingEnabled = True
        Me.DB4pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB4pr.Location = New System.Drawing.Point(611, 108)
        Me.DB4pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4pr.Name = "DB4pr"
        Me.DB4pr.Size = New System.Drawing.Size(75, 24)
        Me.DB4pr.TabIndex = 33
        '
        'DB4kr
        '
        Me.DB4kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB4kr.FormattingEnabled = True
        Me.DB4kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB4kr.Location = New System.Drawing.Point(532, 108)
        Me.DB4kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4kr.Name = "DB4kr"
        Me.DB4kr.Size = New System.Drawing.Size(75, 24)
        Me.DB4kr.TabIndex = 32
        '
        'DB3pr
        '
        Me.DB3pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB3pr.FormattingEnabled = True
        Me.DB3pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB3pr.Location = New System.Drawing.Point(611, 84)
        Me.DB3pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3pr.Name = "DB3pr"
        Me.DB3pr.Size = New System.Drawing.Size(75, 24)
        Me.DB3pr.TabIndex = 24
        '
        'DB3kr
        '
        Me.DB3kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB3kr.FormattingEnabled = True
        Me.DB3kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB3kr.Location = New System.Drawing.Point(532, 84)
        Me.DB3kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3kr.Name = "DB3kr"
        Me.DB3kr.Size = New System.Drawing.Size(75, 24)
        Me.DB3kr.TabIndex = 23
        '
        'DB2pr
        '
        Me.DB2pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB2pr.FormattingEnabled = True
        Me.DB2pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB2pr.Location = New System.Drawing.Point(611, 59)
        Me.DB2pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2pr.Name = "DB2pr"
        Me.DB2pr.Size = New System.Drawing.Size(75, 24)
        Me.DB2pr.TabIndex = 15
        '
        'DB2kr
        '
        Me.DB2kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB2kr.FormattingEnabled = True
        Me.DB2kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB2kr.Location = New System.Drawing.Point(532, 59)
        Me.DB2kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2kr.Name = "DB2kr"
        Me.DB2kr.Size = New System.Drawing.Size(75, 24)
        Me.DB2kr.TabIndex = 14
        '
        'DB1pr
        '
        Me.DB1pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB1pr.FormattingEnabled = True
        Me.DB1pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB1pr.Location = New System.Drawing.Point(611, 34)
        Me.DB1pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1pr.Name = "DB1pr"
        Me.DB1pr.Size = New System.Drawing.Size(75, 24)
        Me.DB1pr.TabIndex = 6
        '
        'DB1kr
        '
        Me.DB1kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DB1kr.FormattingEnabled = True
        Me.DB1kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.DB1kr.Location = New System.Drawing.Point(532, 34)
        Me.DB1kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1kr.Name = "DB1kr"
        Me.DB1kr.Size = New System.Drawing.Size(75, 24)
        Me.DB1kr.TabIndex = 5
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Navy
        Me.Label110.Location = New System.Drawing.Point(796, 239)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(222, 15)
        Me.Label110.TabIndex = 862
        Me.Label110.Text = "CLICK HERE to check/uncheck all"
        '
        'Dnamesandstats
        '
        Me.Dnamesandstats.Location = New System.Drawing.Point(808, 305)
        Me.Dnamesandstats.Margin = New System.Windows.Forms.Padding(4)
        Me.Dnamesandstats.Name = "Dnamesandstats"
        Me.Dnamesandstats.Size = New System.Drawing.Size(205, 28)
        Me.Dnamesandstats.TabIndex = 140
        Me.Dnamesandstats.Text = "Names and Stats"
        Me.Dnamesandstats.UseVisualStyleBackColor = True
        '
        'Dstats
        '
        Me.Dstats.Location = New System.Drawing.Point(911, 278)
        Me.Dstats.Margin = New System.Windows.Forms.Padding(4)
        Me.Dstats.Name = "Dstats"
        Me.Dstats.Size = New System.Drawing.Size(103, 28)
        Me.Dstats.TabIndex = 139
        Me.Dstats.Text = "Stats"
        Me.Dstats.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(839, 261)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(139, 15)
        Me.Label105.TabIndex = 859
        Me.Label105.Text = "Randomize Checked"
        '
        'Dnames
        '
        Me.Dnames.Location = New System.Drawing.Point(808, 278)
        Me.Dnames.Margin = New System.Windows.Forms.Padding(4)
        Me.Dnames.Name = "Dnames"
        Me.Dnames.Size = New System.Drawing.Size(103, 28)
        Me.Dnames.TabIndex = 138
        Me.Dnames.Text = "Names"
        Me.Dnames.UseVisualStyleBackColor = True
        '
        'DLcheck6
        '
        Me.DLcheck6.AutoSize = True
        Me.DLcheck6.Location = New System.Drawing.Point(12, 492)
        Me.DLcheck6.Margin = New System.Windows.Forms.Padding(4)
        Me.DLcheck6.Name = "DLcheck6"
        Me.DLcheck6.Size = New System.Drawing.Size(18, 17)
        Me.DLcheck6.TabIndex = 856
        Me.DLcheck6.TabStop = False
        Me.DLcheck6.UseVisualStyleBackColor = True
        '
        'DLcheck5
        '
        Me.DLcheck5.AutoSize = True
        Me.DLcheck5.Location = New System.Drawing.Point(12, 468)
        Me.DLcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.DLcheck5.Name = "DLcheck5"
        Me.DLcheck5.Size = New System.Drawing.Size(18, 17)
        Me.DLcheck5.TabIndex = 855
        Me.DLcheck5.TabStop = False
        Me.DLcheck5.UseVisualStyleBackColor = True
        '
        'DLcheck4
        '
        Me.DLcheck4.AutoSize = True
        Me.DLcheck4.Location = New System.Drawing.Point(12, 443)
        Me.DLcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.DLcheck4.Name = "DLcheck4"
        Me.DLcheck4.Size = New System.Drawing.Size(18, 17)
        Me.DLcheck4.TabIndex = 854
        Me.DLcheck4.TabStop = False
        Me.DLcheck4.UseVisualStyleBackColor = True
        '
        'DLcheck3
        '
        Me.DLcheck3.AutoSize = True
        Me.DLcheck3.Location = New System.Drawing.Point(12, 418)
        Me.DLcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.DLcheck3.Name = "DLcheck3"
        Me.DLcheck3.Size = New System.Drawing.Size(18, 17)
        Me.DLcheck3.TabIndex = 853
        Me.DLcheck3.TabStop = False
        Me.DLcheck3.UseVisualStyleBackColor = True
        '
        'DLcheck2
        '
        Me.DLcheck2.AutoSize = True
        Me.DLcheck2.Location = New System.Drawing.Point(12, 394)
        Me.DLcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.DLcheck2.Name = "DLcheck2"
        Me.DLcheck2.Size = New System.Drawing.Size(18, 17)
        Me.DLcheck2.TabIndex = 852
        Me.DLcheck2.TabStop = False
        Me.DLcheck2.UseVisualStyleBackColor = True
        '
        'DLcheck1
        '
        Me.DLcheck1.AutoSize = True
        Me.DLcheck1.Location = New System.Drawing.Point(12, 370)
        Me.DLcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.DLcheck1.Name = "DLcheck1"
        Me.DLcheck1.Size = New System.Drawing.Size(18, 17)
        Me.DLcheck1.TabIndex = 851
        Me.DLcheck1.TabStop = False
        Me.DLcheck1.UseVisualStyleBackColor = True
        '
        'LBcheck6
        '
        Me.LBcheck6.AutoSize = True
        Me.LBcheck6.Location = New System.Drawing.Point(12, 327)
        Me.LBcheck6.Margin = New System.Windows.Forms.Padding(4)
        Me.LBcheck6.Name = "LBcheck6"
        Me.LBcheck6.Size = New System.Drawing.Size(18, 17)
        Me.LBcheck6.TabIndex = 850
        Me.LBcheck6.TabStop = False
        Me.LBcheck6.UseVisualStyleBackColor = True
        '
        'LBcheck5
        '
        Me.LBcheck5.AutoSize = True
        Me.LBcheck5.Location = New System.Drawing.Point(12, 303)
        Me.LBcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.LBcheck5.Name = "LBcheck5"
        Me.LBcheck5.Size = New System.Drawing.Size(18, 17)
        Me.LBcheck5.TabIndex = 849
        Me.LBcheck5.TabStop = False
        Me.LBcheck5.UseVisualStyleBackColor = True
        '
        'LBcheck4
        '
        Me.LBcheck4.AutoSize = True
        Me.LBcheck4.Location = New System.Drawing.Point(12, 278)
        Me.LBcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.LBcheck4.Name = "LBcheck4"
        Me.LBcheck4.Size = New System.Drawing.Size(18, 17)
        Me.LBcheck4.TabIndex = 848
        Me.LBcheck4.TabStop = False
        Me.LBcheck4.UseVisualStyleBackColor = True
        '
        'LBcheck3
        '
        Me.LBcheck3.AutoSize = True
        Me.LBcheck3.Location = New System.Drawing.Point(12, 254)
        Me.LBcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.LBcheck3.Name = "LBcheck3"
        Me.LBcheck3.Size = New System.Drawing.Size(18, 17)
        Me.LBcheck3.TabIndex = 847
        Me.LBcheck3.TabStop = False
        Me.LBcheck3.UseVisualStyleBackColor = True
        '
        'LBcheck2
        '
        Me.LBcheck2.AutoSize = True
        Me.LBcheck2.Location = New System.Drawing.Point(12, 229)
        Me.LBcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.LBcheck2.Name = "LBcheck2"
        Me.LBcheck2.Size = New System.Drawing.Size(18, 17)
        Me.LBcheck2.TabIndex = 846
        Me.LBcheck2.TabStop = False
        Me.LBcheck2.UseVisualStyleBackColor = True
        '
        'LBcheck1
        '
        Me.LBcheck1.AutoSize = True
        Me.LBcheck1.Location = New System.Drawing.Point(12, 206)
        Me.LBcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.LBcheck1.Name = "LBcheck1"
        Me.LBcheck1.Size = New System.Drawing.Size(18, 17)
        Me.LBcheck1.TabIndex = 845
        Me.LBcheck1.TabStop = False
        Me.LBcheck1.UseVisualStyleBackColor = True
        '
        'DBcheck6
        '
        Me.DBcheck6.AutoSize = True
        Me.DBcheck6.Location = New System.Drawing.Point(12, 162)
        Me.DBcheck6.Margin = New System.Windows.Forms.Padding(4)
        Me.DBcheck6.Name = "DBcheck6"
        Me.DBcheck6.Size = New System.Drawing.Size(18, 17)
        Me.DBcheck6.TabIndex = 844
        Me.DBcheck6.TabStop = False
        Me.DBcheck6.UseVisualStyleBackColor = True
        '
        'DBcheck5
        '
        Me.DBcheck5.AutoSize = True
        Me.DBcheck5.Location = New System.Drawing.Point(12, 138)
        Me.DBcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.DBcheck5.Name = "DBcheck5"
        Me.DBcheck5.Size = New System.Drawing.Size(18, 17)
        Me.DBcheck5.TabIndex = 843
        Me.DBcheck5.TabStop = False
        Me.DBcheck5.UseVisualStyleBackColor = True
        '
        'DBcheck4
        '
        Me.DBcheck4.AutoSize = True
        Me.DBcheck4.Location = New System.Drawing.Point(12, 113)
        Me.DBcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.DBcheck4.Name = "DBcheck4"
        Me.DBcheck4.Size = New System.Drawing.Size(18, 17)
        Me.DBcheck4.TabIndex = 842
        Me.DBcheck4.TabStop = False
        Me.DBcheck4.UseVisualStyleBackColor = True
        '
        'DBcheck3
        '
        Me.DBcheck3.AutoSize = True
        Me.DBcheck3.Location = New System.Drawing.Point(12, 89)
        Me.DBcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.DBcheck3.Name = "DBcheck3"
        Me.DBcheck3.Size = New System.Drawing.Size(18, 17)
        Me.DBcheck3.TabIndex = 841
        Me.DBcheck3.TabStop = False
        Me.DBcheck3.UseVisualStyleBackColor = True
        '
        'DBcheck2
        '
        Me.DBcheck2.AutoSize = True
        Me.DBcheck2.Location = New System.Drawing.Point(12, 64)
        Me.DBcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.DBcheck2.Name = "DBcheck2"
        Me.DBcheck2.Size = New System.Drawing.Size(18, 17)
        Me.DBcheck2.TabIndex = 840
        Me.DBcheck2.TabStop = False
        Me.DBcheck2.UseVisualStyleBackColor = True
        '
        'DBcheck1
        '
        Me.DBcheck1.AutoSize = True
        Me.DBcheck1.Location = New System.Drawing.Point(12, 41)
        Me.DBcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.DBcheck1.Name = "DBcheck1"
        Me.DBcheck1.Size = New System.Drawing.Size(18, 17)
        Me.DBcheck1.TabIndex = 839
        Me.DBcheck1.TabStop = False
        Me.DBcheck1.UseVisualStyleBackColor = True
        '
        'DL6exp
        '
        Me.DL6exp.Location = New System.Drawing.Point(761, 489)
        Me.DL6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6exp.Name = "DL6exp"
        Me.DL6exp.Size = New System.Drawing.Size(25, 22)
        Me.DL6exp.TabIndex = 137
        Me.DL6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL4exp
        '
        Me.DL4exp.Location = New System.Drawing.Point(761, 439)
        Me.DL4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4exp.Name = "DL4exp"
        Me.DL4exp.Size = New System.Drawing.Size(25, 22)
        Me.DL4exp.TabIndex = 123
        Me.DL4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL5exp
        '
        Me.DL5exp.Location = New System.Drawing.Point(761, 464)
        Me.DL5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5exp.Name = "DL5exp"
        Me.DL5exp.Size = New System.Drawing.Size(25, 22)
        Me.DL5exp.TabIndex = 130
        Me.DL5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(753, 348)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(34, 15)
        Me.Label100.TabIndex = 705
        Me.Label100.Text = "EXP"
        '
        'DL1exp
        '
        Me.DL1exp.Location = New System.Drawing.Point(761, 366)
        Me.DL1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1exp.Name = "DL1exp"
        Me.DL1exp.Size = New System.Drawing.Size(25, 22)
        Me.DL1exp.TabIndex = 102
        Me.DL1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL2exp
        '
        Me.DL2exp.Location = New System.Drawing.Point(761, 390)
        Me.DL2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2exp.Name = "DL2exp"
        Me.DL2exp.Size = New System.Drawing.Size(25, 22)
        Me.DL2exp.TabIndex = 109
        Me.DL2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL3exp
        '
        Me.DL3exp.Location = New System.Drawing.Point(761, 415)
        Me.DL3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3exp.Name = "DL3exp"
        Me.DL3exp.Size = New System.Drawing.Size(25, 22)
        Me.DL3exp.TabIndex = 116
        Me.DL3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB6exp
        '
        Me.LB6exp.Location = New System.Drawing.Point(761, 324)
        Me.LB6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6exp.Name = "LB6exp"
        Me.LB6exp.Size = New System.Drawing.Size(25, 22)
        Me.LB6exp.TabIndex = 95
        Me.LB6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB4exp
        '
        Me.LB4exp.Location = New System.Drawing.Point(761, 274)
        Me.LB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4exp.Name = "LB4exp"
        Me.LB4exp.Size = New System.Drawing.Size(25, 22)
        Me.LB4exp.TabIndex = 81
        Me.LB4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB5exp
        '
        Me.LB5exp.Location = New System.Drawing.Point(761, 299)
        Me.LB5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5exp.Name = "LB5exp"
        Me.LB5exp.Size = New System.Drawing.Size(25, 22)
        Me.LB5exp.TabIndex = 88
        Me.LB5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(753, 185)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(34, 15)
        Me.Label99.TabIndex = 698
        Me.Label99.Text = "EXP"
        '
        'LB1exp
        '
        Me.LB1exp.Location = New System.Drawing.Point(761, 201)
        Me.LB1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1exp.Name = "LB1exp"
        Me.LB1exp.Size = New System.Drawing.Size(25, 22)
        Me.LB1exp.TabIndex = 60
        Me.LB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB2exp
        '
        Me.LB2exp.Location = New System.Drawing.Point(761, 225)
        Me.LB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2exp.Name = "LB2exp"
        Me.LB2exp.Size = New System.Drawing.Size(25, 22)
        Me.LB2exp.TabIndex = 67
        Me.LB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB3exp
        '
        Me.LB3exp.Location = New System.Drawing.Point(761, 250)
        Me.LB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3exp.Name = "LB3exp"
        Me.LB3exp.Size = New System.Drawing.Size(25, 22)
        Me.LB3exp.TabIndex = 74
        Me.LB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6exp
        '
        Me.DB6exp.Location = New System.Drawing.Point(913, 159)
        Me.DB6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6exp.Name = "DB6exp"
        Me.DB6exp.Size = New System.Drawing.Size(25, 22)
        Me.DB6exp.TabIndex = 53
        Me.DB6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4exp
        '
        Me.DB4exp.Location = New System.Drawing.Point(913, 110)
        Me.DB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4exp.Name = "DB4exp"
        Me.DB4exp.Size = New System.Drawing.Size(25, 22)
        Me.DB4exp.TabIndex = 35
        Me.DB4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5exp
        '
        Me.DB5exp.Location = New System.Drawing.Point(913, 134)
        Me.DB5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5exp.Name = "DB5exp"
        Me.DB5exp.Size = New System.Drawing.Size(25, 22)
        Me.DB5exp.TabIndex = 44
        Me.DB5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(909, 20)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(34, 15)
        Me.Label97.TabIndex = 691
        Me.Label97.Text = "EXP"
        '
        'DB1exp
        '
        Me.DB1exp.Location = New System.Drawing.Point(913, 36)
        Me.DB1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1exp.Name = "DB1exp"
        Me.DB1exp.Size = New System.Drawing.Size(25, 22)
        Me.DB1exp.TabIndex = 8
        Me.DB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2exp
        '
        Me.DB2exp.Location = New System.Drawing.Point(913, 60)
        Me.DB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2exp.Name = "DB2exp"
        Me.DB2exp.Size = New System.Drawing.Size(25, 22)
        Me.DB2exp.TabIndex = 17
        Me.DB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3exp
        '
        Me.DB3exp.Location = New System.Drawing.Point(913, 85)
        Me.DB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3exp.Name = "DB3exp"
        Me.DB3exp.Size = New System.Drawing.Size(25, 22)
        Me.DB3exp.TabIndex = 26
        Me.DB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB6notes
        '
        Me.LB6notes.Location = New System.Drawing.Point(537, 324)
        Me.LB6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6notes.Name = "LB6notes"
        Me.LB6notes.Size = New System.Drawing.Size(220, 22)
        Me.LB6notes.TabIndex = 94
        '
        'LB6name
        '
        Me.LB6name.Location = New System.Drawing.Point(33, 324)
        Me.LB6name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6name.Name = "LB6name"
        Me.LB6name.Size = New System.Drawing.Size(205, 22)
        Me.LB6name.TabIndex = 89
        '
        'LB6tkl
        '
        Me.LB6tkl.Location = New System.Drawing.Point(243, 324)
        Me.LB6tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6tkl.Name = "LB6tkl"
        Me.LB6tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB6tkl.TabIndex = 90
        Me.LB6tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB5notes
        '
        Me.LB5notes.Location = New System.Drawing.Point(537, 299)
        Me.LB5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5notes.Name = "LB5notes"
        Me.LB5notes.Size = New System.Drawing.Size(220, 22)
        Me.LB5notes.TabIndex = 87
        '
        'LB5name
        '
        Me.LB5name.Location = New System.Drawing.Point(33, 299)
        Me.LB5name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5name.Name = "LB5name"
        Me.LB5name.Size = New System.Drawing.Size(205, 22)
        Me.LB5name.TabIndex = 82
        '
        'LB5tkl
        '
        Me.LB5tkl.Location = New System.Drawing.Point(243, 299)
        Me.LB5tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5tkl.Name = "LB5tkl"
        Me.LB5tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB5tkl.TabIndex = 83
        Me.LB5tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL6notes
        '
        Me.DL6notes.Location = New System.Drawing.Point(537, 489)
        Me.DL6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6notes.Name = "DL6notes"
        Me.DL6notes.Size = New System.Drawing.Size(220, 22)
        Me.DL6notes.TabIndex = 136
        '
        'DL5notes
        '
        Me.DL5notes.Location = New System.Drawing.Point(537, 464)
        Me.DL5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5notes.Name = "DL5notes"
        Me.DL5notes.Size = New System.Drawing.Size(220, 22)
        Me.DL5notes.TabIndex = 129
        '
        'DL5name
        '
        Me.DL5name.Location = New System.Drawing.Point(33, 464)
        Me.DL5name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5name.Name = "DL5name"
        Me.DL5name.Size = New System.Drawing.Size(205, 22)
        Me.DL5name.TabIndex = 124
        '
        'DL5tkl
        '
        Me.DL5tkl.Location = New System.Drawing.Point(243, 464)
        Me.DL5tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5tkl.Name = "DL5tkl"
        Me.DL5tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL5tkl.TabIndex = 125
        Me.DL5tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL6name
        '
        Me.DL6name.Location = New System.Drawing.Point(33, 489)
        Me.DL6name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6name.Name = "DL6name"
        Me.DL6name.Size = New System.Drawing.Size(205, 22)
        Me.DL6name.TabIndex = 131
        '
        'DL6tkl
        '
        Me.DL6tkl.Location = New System.Drawing.Point(243, 489)
        Me.DL6tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6tkl.Name = "DL6tkl"
        Me.DL6tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL6tkl.TabIndex = 132
        Me.DL6tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6notes
        '
        Me.DB6notes.Location = New System.Drawing.Point(689, 159)
        Me.DB6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6notes.Name = "DB6notes"
        Me.DB6notes.Size = New System.Drawing.Size(220, 22)
        Me.DB6notes.TabIndex = 52
        '
        'DB5notes
        '
        Me.DB5notes.Location = New System.Drawing.Point(689, 134)
        Me.DB5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5notes.Name = "DB5notes"
        Me.DB5notes.Size = New System.Drawing.Size(220, 22)
        Me.DB5notes.TabIndex = 43
        '
        'DB6tkl
        '
        Me.DB6tkl.Location = New System.Drawing.Point(243, 159)
        Me.DB6tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6tkl.Name = "DB6tkl"
    End Sub
End Class
