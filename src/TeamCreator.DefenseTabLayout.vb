Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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
        Me.OLcheck8.Checked = True
        Me.OLcheck8.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.OLcheck7.Checked = True
        Me.OLcheck7.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.OLcheck6.Checked = True
        Me.OLcheck6.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.OLcheck5.Checked = True
        Me.OLcheck5.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.OLcheck4.Checked = True
        Me.OLcheck4.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.OLcheck3.Checked = True
        Me.OLcheck3.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.OLcheck2.Checked = True
        Me.OLcheck2.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.OLcheck1.Checked = True
        Me.OLcheck1.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.TabPage3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.Dnamesandstats)
        Me.TabPage3.Controls.Add(Me.Dstats)
        Me.TabPage3.Controls.Add(Me.Label105)
        Me.TabPage3.Controls.Add(Me.Dnames)
        Me.TabPage3.Controls.Add(Me.Label106)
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
        Me.TabPage3.Controls.Add(Me.LB4SKrating)
        Me.TabPage3.Controls.Add(Me.LB3SKrating)
        Me.TabPage3.Controls.Add(Me.LB2SKrating)
        Me.TabPage3.Controls.Add(Me.LB1SKrating)
        Me.TabPage3.Controls.Add(Me.DL6gp)
        Me.TabPage3.Controls.Add(Me.DL5gp)
        Me.TabPage3.Controls.Add(Me.Label216)
        Me.TabPage3.Controls.Add(Me.DL2gp)
        Me.TabPage3.Controls.Add(Me.DL3gp)
        Me.TabPage3.Controls.Add(Me.DL4gp)
        Me.TabPage3.Controls.Add(Me.DL1gp)
        Me.TabPage3.Controls.Add(Me.LB6gp)
        Me.TabPage3.Controls.Add(Me.LB5gp)
        Me.TabPage3.Controls.Add(Me.Label215)
        Me.TabPage3.Controls.Add(Me.LB2gp)
        Me.TabPage3.Controls.Add(Me.LB3gp)
        Me.TabPage3.Controls.Add(Me.LB4gp)
        Me.TabPage3.Controls.Add(Me.LB1gp)
        Me.TabPage3.Controls.Add(Me.DB6gp)
        Me.TabPage3.Controls.Add(Me.DB5gp)
        Me.TabPage3.Controls.Add(Me.Label214)
        Me.TabPage3.Controls.Add(Me.DB2gp)
        Me.TabPage3.Controls.Add(Me.DB3gp)
        Me.TabPage3.Controls.Add(Me.DB4gp)
        Me.TabPage3.Controls.Add(Me.DB1gp)
        Me.TabPage3.Controls.Add(Me.DB6TFLrating)
        Me.TabPage3.Controls.Add(Me.DB5TFLrating)
        Me.TabPage3.Controls.Add(Me.DB4TFLrating)
        Me.TabPage3.Controls.Add(Me.DB3TFLrating)
        Me.TabPage3.Controls.Add(Me.DB2TFLrating)
        Me.TabPage3.Controls.Add(Me.DB1TFLrating)
        Me.TabPage3.Controls.Add(Me.DB6INTrating)
        Me.TabPage3.Controls.Add(Me.DB5INTrating)
        Me.TabPage3.Controls.Add(Me.DB4INTrating)
        Me.TabPage3.Controls.Add(Me.DB3INTrating)
        Me.TabPage3.Controls.Add(Me.DB2INTrating)
        Me.TabPage3.Controls.Add(Me.DB1INTrating)
        Me.TabPage3.Controls.Add(Me.DB6SKrating)
        Me.TabPage3.Controls.Add(Me.DB5SKrating)
        Me.TabPage3.Controls.Add(Me.DB4SKrating)
        Me.TabPage3.Controls.Add(Me.DB3SKrating)
        Me.TabPage3.Controls.Add(Me.DB2SKrating)
        Me.TabPage3.Controls.Add(Me.DB1SKrating)
        Me.TabPage3.Controls.Add(Me.DB6KRrating)
        Me.TabPage3.Controls.Add(Me.DB5KRrating)
        Me.TabPage3.Controls.Add(Me.DB4KRrating)
        Me.TabPage3.Controls.Add(Me.DB3KRrating)
        Me.TabPage3.Controls.Add(Me.DB2KRrating)
        Me.TabPage3.Controls.Add(Me.DB1KRrating)
        Me.TabPage3.Controls.Add(Me.DB6PRrating)
        Me.TabPage3.Controls.Add(Me.DB5PRrating)
        Me.TabPage3.Controls.Add(Me.DB4PRrating)
        Me.TabPage3.Controls.Add(Me.DB3PRrating)
        Me.TabPage3.Controls.Add(Me.DB2PRrating)
        Me.TabPage3.Controls.Add(Me.DB1PRrating)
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
        Me.TabPage3.Controls.Add(Me.Label97)
        Me.TabPage3.Controls.Add(Me.DB1exp)
        Me.TabPage3.Controls.Add(Me.DB2exp)
        Me.TabPage3.Controls.Add(Me.DB3exp)
        Me.TabPage3.Controls.Add(Me.LB6notes)
        Me.TabPage3.Controls.Add(Me.LB6sk)
        Me.TabPage3.Controls.Add(Me.LB6int)
        Me.TabPage3.Controls.Add(Me.LB6tfl)
        Me.TabPage3.Controls.Add(Me.LB6name)
        Me.TabPage3.Controls.Add(Me.LB6tkl)
        Me.TabPage3.Controls.Add(Me.LB5notes)
        Me.TabPage3.Controls.Add(Me.LB5sk)
        Me.TabPage3.Controls.Add(Me.LB5int)
        Me.TabPage3.Controls.Add(Me.LB5tfl)
        Me.TabPage3.Controls.Add(Me.LB5name)
        Me.TabPage3.Controls.Add(Me.LB5tkl)
        Me.TabPage3.Controls.Add(Me.DL6notes)
        Me.TabPage3.Controls.Add(Me.DL5notes)
        Me.TabPage3.Controls.Add(Me.DL5sk)
        Me.TabPage3.Controls.Add(Me.DL6sk)
        Me.TabPage3.Controls.Add(Me.DL5int)
        Me.TabPage3.Controls.Add(Me.DL6int)
        Me.TabPage3.Controls.Add(Me.DL5tfl)
        Me.TabPage3.Controls.Add(Me.DL6tfl)
        Me.TabPage3.Controls.Add(Me.DL5name)
        Me.TabPage3.Controls.Add(Me.DL5tkl)
        Me.TabPage3.Controls.Add(Me.DL6name)
        Me.TabPage3.Controls.Add(Me.DL6tkl)
        Me.TabPage3.Controls.Add(Me.DB6pr)
        Me.TabPage3.Controls.Add(Me.DB6pryds)
        Me.TabPage3.Controls.Add(Me.DB6kr)
        Me.TabPage3.Controls.Add(Me.DB6kryds)
        Me.TabPage3.Controls.Add(Me.DB5pr)
        Me.TabPage3.Controls.Add(Me.DB5pryds)
        Me.TabPage3.Controls.Add(Me.DB5kr)
        Me.TabPage3.Controls.Add(Me.DB5kryds)
        Me.TabPage3.Controls.Add(Me.DB6notes)
        Me.TabPage3.Controls.Add(Me.DB5notes)
        Me.TabPage3.Controls.Add(Me.DB6sk)
        Me.TabPage3.Controls.Add(Me.DB5sk)
        Me.TabPage3.Controls.Add(Me.DB6int)
        Me.TabPage3.Controls.Add(Me.DB5int)
        Me.TabPage3.Controls.Add(Me.DB6tfl)
        Me.TabPage3.Controls.Add(Me.DB5tfl)
        Me.TabPage3.Controls.Add(Me.DB6tkl)
        Me.TabPage3.Controls.Add(Me.DB6name)
        Me.TabPage3.Controls.Add(Me.DB5tkl)
        Me.TabPage3.Controls.Add(Me.DB5name)
        Me.TabPage3.Controls.Add(Me.DB4pr)
        Me.TabPage3.Controls.Add(Me.DB4pryds)
        Me.TabPage3.Controls.Add(Me.DB4kr)
        Me.TabPage3.Controls.Add(Me.DB4kryds)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.DB1pr)
        Me.TabPage3.Controls.Add(Me.DB1pryds)
        Me.TabPage3.Controls.Add(Me.DB2pr)
        Me.TabPage3.Controls.Add(Me.DB2pryds)
        Me.TabPage3.Controls.Add(Me.DB3pr)
        Me.TabPage3.Controls.Add(Me.DB3pryds)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.DB1kr)
        Me.TabPage3.Controls.Add(Me.DB1kryds)
        Me.TabPage3.Controls.Add(Me.DB2kr)
        Me.TabPage3.Controls.Add(Me.DB2kryds)
        Me.TabPage3.Controls.Add(Me.DB3kr)
        Me.TabPage3.Controls.Add(Me.DB3kryds)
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
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.DL3sk)
        Me.TabPage3.Controls.Add(Me.DL4sk)
        Me.TabPage3.Controls.Add(Me.LB2sk)
        Me.TabPage3.Controls.Add(Me.LB3sk)
        Me.TabPage3.Controls.Add(Me.LB4sk)
        Me.TabPage3.Controls.Add(Me.DL1sk)
        Me.TabPage3.Controls.Add(Me.DL2sk)
        Me.TabPage3.Controls.Add(Me.LB1sk)
        Me.TabPage3.Controls.Add(Me.DB1sk)
        Me.TabPage3.Controls.Add(Me.DB4sk)
        Me.TabPage3.Controls.Add(Me.DB2sk)
        Me.TabPage3.Controls.Add(Me.DB3sk)
        Me.TabPage3.Controls.Add(Me.DL3int)
        Me.TabPage3.Controls.Add(Me.DL4int)
        Me.TabPage3.Controls.Add(Me.LB2int)
        Me.TabPage3.Controls.Add(Me.LB3int)
        Me.TabPage3.Controls.Add(Me.LB4int)
        Me.TabPage3.Controls.Add(Me.DL1int)
        Me.TabPage3.Controls.Add(Me.DL2int)
        Me.TabPage3.Controls.Add(Me.LB1int)
        Me.TabPage3.Controls.Add(Me.DB1int)
        Me.TabPage3.Controls.Add(Me.DB4int)
        Me.TabPage3.Controls.Add(Me.DB2int)
        Me.TabPage3.Controls.Add(Me.DB3int)
        Me.TabPage3.Controls.Add(Me.DL3tfl)
        Me.TabPage3.Controls.Add(Me.DL4tfl)
        Me.TabPage3.Controls.Add(Me.LB2tfl)
        Me.TabPage3.Controls.Add(Me.LB3tfl)
        Me.TabPage3.Controls.Add(Me.LB4tfl)
        Me.TabPage3.Controls.Add(Me.DL1tfl)
        Me.TabPage3.Controls.Add(Me.DL2tfl)
        Me.TabPage3.Controls.Add(Me.LB1tfl)
        Me.TabPage3.Controls.Add(Me.DB1tfl)
        Me.TabPage3.Controls.Add(Me.DB4tfl)
        Me.TabPage3.Controls.Add(Me.DB2tfl)
        Me.TabPage3.Controls.Add(Me.DB3tfl)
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
        Me.Dnamesandstats.TabIndex = 170
        Me.Dnamesandstats.Text = "Names and Stats"
        Me.Dnamesandstats.UseVisualStyleBackColor = True
        '
        'Dstats
        '
        Me.Dstats.Location = New System.Drawing.Point(911, 278)
        Me.Dstats.Margin = New System.Windows.Forms.Padding(4)
        Me.Dstats.Name = "Dstats"
        Me.Dstats.Size = New System.Drawing.Size(103, 28)
        Me.Dstats.TabIndex = 169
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
        Me.Dnames.TabIndex = 168
        Me.Dnames.Text = "Names"
        Me.Dnames.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(825, 199)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(161, 30)
        Me.Label106.TabIndex = 857
        Me.Label106.Text = "Rookies: Estimate stats " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Randomize"
        '
        'DLcheck6
        '
        Me.DLcheck6.AutoSize = True
        Me.DLcheck6.Checked = True
        Me.DLcheck6.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DLcheck5.Checked = True
        Me.DLcheck5.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DLcheck4.Checked = True
        Me.DLcheck4.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DLcheck3.Checked = True
        Me.DLcheck3.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DLcheck2.Checked = True
        Me.DLcheck2.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DLcheck1.Checked = True
        Me.DLcheck1.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.LBcheck6.Checked = True
        Me.LBcheck6.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.LBcheck5.Checked = True
        Me.LBcheck5.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.LBcheck4.Checked = True
        Me.LBcheck4.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.LBcheck3.Checked = True
        Me.LBcheck3.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.LBcheck2.Checked = True
        Me.LBcheck2.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.LBcheck1.Checked = True
        Me.LBcheck1.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DBcheck6.Checked = True
        Me.DBcheck6.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DBcheck5.Checked = True
        Me.DBcheck5.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DBcheck4.Checked = True
        Me.DBcheck4.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DBcheck3.Checked = True
        Me.DBcheck3.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DBcheck2.Checked = True
        Me.DBcheck2.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.DBcheck1.Checked = True
        Me.DBcheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DBcheck1.Location = New System.Drawing.Point(12, 41)
        Me.DBcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.DBcheck1.Name = "DBcheck1"
        Me.DBcheck1.Size = New System.Drawing.Size(18, 17)
        Me.DBcheck1.TabIndex = 839
        Me.DBcheck1.TabStop = False
        Me.DBcheck1.UseVisualStyleBackColor = True
        '
        'DL6TFLrating
        '
        Me.DL6TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL6TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL6TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL6TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL6TFLrating.Location = New System.Drawing.Point(352, 489)
        Me.DL6TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL6TFLrating.Name = "DL6TFLrating"
        Me.DL6TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DL6TFLrating.TabIndex = 838
        Me.DL6TFLrating.Text = "70"
        Me.DL6TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL5TFLrating
        '
        Me.DL5TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL5TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL5TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL5TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL5TFLrating.Location = New System.Drawing.Point(352, 464)
        Me.DL5TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL5TFLrating.Name = "DL5TFLrating"
        Me.DL5TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DL5TFLrating.TabIndex = 837
        Me.DL5TFLrating.Text = "70"
        Me.DL5TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL4TFLrating
        '
        Me.DL4TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL4TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL4TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL4TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL4TFLrating.Location = New System.Drawing.Point(352, 439)
        Me.DL4TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL4TFLrating.Name = "DL4TFLrating"
        Me.DL4TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DL4TFLrating.TabIndex = 836
        Me.DL4TFLrating.Text = "70"
        Me.DL4TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL3TFLrating
        '
        Me.DL3TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL3TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL3TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL3TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL3TFLrating.Location = New System.Drawing.Point(352, 415)
        Me.DL3TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL3TFLrating.Name = "DL3TFLrating"
        Me.DL3TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DL3TFLrating.TabIndex = 835
        Me.DL3TFLrating.Text = "70"
        Me.DL3TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL2TFLrating
        '
        Me.DL2TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL2TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL2TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL2TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL2TFLrating.Location = New System.Drawing.Point(352, 390)
        Me.DL2TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL2TFLrating.Name = "DL2TFLrating"
        Me.DL2TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DL2TFLrating.TabIndex = 834
        Me.DL2TFLrating.Text = "70"
        Me.DL2TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL1TFLrating
        '
        Me.DL1TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL1TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL1TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL1TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL1TFLrating.Location = New System.Drawing.Point(352, 366)
        Me.DL1TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL1TFLrating.Name = "DL1TFLrating"
        Me.DL1TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DL1TFLrating.TabIndex = 833
        Me.DL1TFLrating.Text = "70"
        Me.DL1TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL6INTrating
        '
        Me.DL6INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL6INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL6INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL6INTrating.ForeColor = System.Drawing.Color.White
        Me.DL6INTrating.Location = New System.Drawing.Point(424, 489)
        Me.DL6INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL6INTrating.Name = "DL6INTrating"
        Me.DL6INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DL6INTrating.TabIndex = 832
        Me.DL6INTrating.Text = "70"
        Me.DL6INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL5INTrating
        '
        Me.DL5INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL5INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL5INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL5INTrating.ForeColor = System.Drawing.Color.White
        Me.DL5INTrating.Location = New System.Drawing.Point(424, 464)
        Me.DL5INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL5INTrating.Name = "DL5INTrating"
        Me.DL5INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DL5INTrating.TabIndex = 831
        Me.DL5INTrating.Text = "70"
        Me.DL5INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL4INTrating
        '
        Me.DL4INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL4INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL4INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL4INTrating.ForeColor = System.Drawing.Color.White
        Me.DL4INTrating.Location = New System.Drawing.Point(424, 439)
        Me.DL4INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL4INTrating.Name = "DL4INTrating"
        Me.DL4INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DL4INTrating.TabIndex = 830
        Me.DL4INTrating.Text = "70"
        Me.DL4INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL3INTrating
        '
        Me.DL3INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL3INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL3INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL3INTrating.ForeColor = System.Drawing.Color.White
        Me.DL3INTrating.Location = New System.Drawing.Point(424, 415)
        Me.DL3INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL3INTrating.Name = "DL3INTrating"
        Me.DL3INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DL3INTrating.TabIndex = 829
        Me.DL3INTrating.Text = "70"
        Me.DL3INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL2INTrating
        '
        Me.DL2INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL2INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL2INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL2INTrating.ForeColor = System.Drawing.Color.White
        Me.DL2INTrating.Location = New System.Drawing.Point(424, 390)
        Me.DL2INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL2INTrating.Name = "DL2INTrating"
        Me.DL2INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DL2INTrating.TabIndex = 828
        Me.DL2INTrating.Text = "70"
        Me.DL2INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL1INTrating
        '
        Me.DL1INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL1INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL1INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL1INTrating.ForeColor = System.Drawing.Color.White
        Me.DL1INTrating.Location = New System.Drawing.Point(424, 366)
        Me.DL1INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL1INTrating.Name = "DL1INTrating"
        Me.DL1INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DL1INTrating.TabIndex = 827
        Me.DL1INTrating.Text = "70"
        Me.DL1INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL6SKrating
        '
        Me.DL6SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL6SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL6SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL6SKrating.ForeColor = System.Drawing.Color.White
        Me.DL6SKrating.Location = New System.Drawing.Point(496, 489)
        Me.DL6SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL6SKrating.Name = "DL6SKrating"
        Me.DL6SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DL6SKrating.TabIndex = 826
        Me.DL6SKrating.Text = "70"
        Me.DL6SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL5SKrating
        '
        Me.DL5SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL5SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL5SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL5SKrating.ForeColor = System.Drawing.Color.White
        Me.DL5SKrating.Location = New System.Drawing.Point(496, 464)
        Me.DL5SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL5SKrating.Name = "DL5SKrating"
        Me.DL5SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DL5SKrating.TabIndex = 825
        Me.DL5SKrating.Text = "70"
        Me.DL5SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL4SKrating
        '
        Me.DL4SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL4SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL4SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL4SKrating.ForeColor = System.Drawing.Color.White
        Me.DL4SKrating.Location = New System.Drawing.Point(496, 439)
        Me.DL4SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL4SKrating.Name = "DL4SKrating"
        Me.DL4SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DL4SKrating.TabIndex = 824
        Me.DL4SKrating.Text = "70"
        Me.DL4SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL3SKrating
        '
        Me.DL3SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL3SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL3SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL3SKrating.ForeColor = System.Drawing.Color.White
        Me.DL3SKrating.Location = New System.Drawing.Point(496, 415)
        Me.DL3SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub

End Class
