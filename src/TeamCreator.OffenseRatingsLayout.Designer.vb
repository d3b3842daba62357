Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.WR5recrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WR5recrating.ForeColor = System.Drawing.Color.White
        Me.WR5recrating.Location = New System.Drawing.Point(567, 398)
        Me.WR5recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR5recrating.Name = "WR5recrating"
        Me.WR5recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR4recrating.Location = New System.Drawing.Point(567, 372)
        Me.WR4recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR4recrating.Name = "WR4recrating"
        Me.WR4recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR3recrating.Location = New System.Drawing.Point(567, 346)
        Me.WR3recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR3recrating.Name = "WR3recrating"
        Me.WR3recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR2recrating.Location = New System.Drawing.Point(567, 320)
        Me.WR2recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR2recrating.Name = "WR2recrating"
        Me.WR2recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR1recrating.Location = New System.Drawing.Point(567, 294)
        Me.WR1recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR1recrating.Name = "WR1recrating"
        Me.WR1recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.RB5recrating.Location = New System.Drawing.Point(567, 250)
        Me.RB5recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB5recrating.Name = "RB5recrating"
        Me.RB5recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.RB4recrating.Location = New System.Drawing.Point(567, 224)
        Me.RB4recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB4recrating.Name = "RB4recrating"
        Me.RB4recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.RB3recrating.Location = New System.Drawing.Point(567, 198)
        Me.RB3recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB3recrating.Name = "RB3recrating"
        Me.RB3recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.RB2recrating.Location = New System.Drawing.Point(567, 172)
        Me.RB2recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB2recrating.Name = "RB2recrating"
        Me.RB2recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.RB1recrating.Location = New System.Drawing.Point(567, 146)
        Me.RB1recrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB1recrating.Name = "RB1recrating"
        Me.RB1recrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR8runrating.Location = New System.Drawing.Point(344, 474)
        Me.WR8runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR8runrating.Name = "WR8runrating"
        Me.WR8runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR7runrating.Location = New System.Drawing.Point(344, 448)
        Me.WR7runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR7runrating.Name = "WR7runrating"
        Me.WR7runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR6runrating.Location = New System.Drawing.Point(344, 422)
        Me.WR6runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR6runrating.Name = "WR6runrating"
        Me.WR6runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR5runrating.Location = New System.Drawing.Point(344, 396)
        Me.WR5runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR5runrating.Name = "WR5runrating"
        Me.WR5runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR4runrating.Location = New System.Drawing.Point(344, 370)
        Me.WR4runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR4runrating.Name = "WR4runrating"
        Me.WR4runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR3runrating.Location = New System.Drawing.Point(344, 345)
        Me.WR3runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR3runrating.Name = "WR3runrating"
        Me.WR3runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR2runrating.Location = New System.Drawing.Point(344, 319)
        Me.WR2runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR2runrating.Name = "WR2runrating"
        Me.WR2runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.WR1runrating.Location = New System.Drawing.Point(344, 293)
        Me.WR1runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WR1runrating.Name = "WR1runrating"
        Me.WR1runrating.Size = New System.Drawing.Size(34, 24)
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
        Me.RB5runrating.Location = New System.Drawing.Point(344, 249)
        Me.RB5runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB5runrating.Name = "RB5runrating"
        Me.RB5runrating.Size = New System.Drawing.Size(34, 24)
        Me.RB5runrating.TabIndex = 706
        Me.RB5runrating.Text = "70"
        Me.RB5runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB4runrating
        '
        Me.RB4runrating.BackColor = System.Drawing.Color.Crimson
        Me.RB4runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB4runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB4runrating.ForeColor = System.Drawing.Color.White
        Me.RB4runrating.Location = New System.Drawing.Point(344, 223)
        Me.RB4runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB4runrating.Name = "RB4runrating"
        Me.RB4runrating.Size = New System.Drawing.Size(34, 24)
        Me.RB4runrating.TabIndex = 705
        Me.RB4runrating.Text = "70"
        Me.RB4runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB3runrating
        '
        Me.RB3runrating.BackColor = System.Drawing.Color.Crimson
        Me.RB3runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB3runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB3runrating.ForeColor = System.Drawing.Color.White
        Me.RB3runrating.Location = New System.Drawing.Point(344, 197)
        Me.RB3runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB3runrating.Name = "RB3runrating"
        Me.RB3runrating.Size = New System.Drawing.Size(34, 24)
        Me.RB3runrating.TabIndex = 704
        Me.RB3runrating.Text = "70"
        Me.RB3runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB2runrating
        '
        Me.RB2runrating.BackColor = System.Drawing.Color.Crimson
        Me.RB2runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB2runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2runrating.ForeColor = System.Drawing.Color.White
        Me.RB2runrating.Location = New System.Drawing.Point(344, 171)
        Me.RB2runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB2runrating.Name = "RB2runrating"
        Me.RB2runrating.Size = New System.Drawing.Size(34, 24)
        Me.RB2runrating.TabIndex = 703
        Me.RB2runrating.Text = "70"
        Me.RB2runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB1runrating
        '
        Me.RB1runrating.BackColor = System.Drawing.Color.Crimson
        Me.RB1runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RB1runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB1runrating.ForeColor = System.Drawing.Color.White
        Me.RB1runrating.Location = New System.Drawing.Point(344, 145)
        Me.RB1runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RB1runrating.Name = "RB1runrating"
        Me.RB1runrating.Size = New System.Drawing.Size(34, 24)
        Me.RB1runrating.TabIndex = 702
        Me.RB1runrating.Text = "70"
        Me.RB1runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB4runrating
        '
        Me.QB4runrating.BackColor = System.Drawing.Color.Crimson
        Me.QB4runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB4runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB4runrating.ForeColor = System.Drawing.Color.White
        Me.QB4runrating.Location = New System.Drawing.Point(504, 102)
        Me.QB4runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB4runrating.Name = "QB4runrating"
        Me.QB4runrating.Size = New System.Drawing.Size(34, 24)
        Me.QB4runrating.TabIndex = 701
        Me.QB4runrating.Text = "70"
        Me.QB4runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB4aud
        '
        Me.QB4aud.BackColor = System.Drawing.Color.SeaGreen
        Me.QB4aud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB4aud.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB4aud.ForeColor = System.Drawing.Color.White
        Me.QB4aud.Location = New System.Drawing.Point(395, 102)
        Me.QB4aud.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB4aud.Name = "QB4aud"
        Me.QB4aud.Size = New System.Drawing.Size(21, 24)
        Me.QB4aud.TabIndex = 700
        Me.QB4aud.Text = "B"
        Me.QB4aud.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB4passrating
        '
        Me.QB4passrating.BackColor = System.Drawing.Color.Crimson
        Me.QB4passrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB4passrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB4passrating.ForeColor = System.Drawing.Color.White
        Me.QB4passrating.Location = New System.Drawing.Point(308, 102)
        Me.QB4passrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB4passrating.Name = "QB4passrating"
        Me.QB4passrating.Size = New System.Drawing.Size(34, 24)
        Me.QB4passrating.TabIndex = 699
        Me.QB4passrating.Text = "70"
        Me.QB4passrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB3runrating
        '
        Me.QB3runrating.BackColor = System.Drawing.Color.Crimson
        Me.QB3runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB3runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB3runrating.ForeColor = System.Drawing.Color.White
        Me.QB3runrating.Location = New System.Drawing.Point(504, 76)
        Me.QB3runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB3runrating.Name = "QB3runrating"
        Me.QB3runrating.Size = New System.Drawing.Size(34, 24)
        Me.QB3runrating.TabIndex = 698
        Me.QB3runrating.Text = "70"
        Me.QB3runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB3aud
        '
        Me.QB3aud.BackColor = System.Drawing.Color.SeaGreen
        Me.QB3aud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB3aud.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB3aud.ForeColor = System.Drawing.Color.White
        Me.QB3aud.Location = New System.Drawing.Point(395, 76)
        Me.QB3aud.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB3aud.Name = "QB3aud"
        Me.QB3aud.Size = New System.Drawing.Size(21, 24)
        Me.QB3aud.TabIndex = 697
        Me.QB3aud.Text = "B"
        Me.QB3aud.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB3passrating
        '
        Me.QB3passrating.BackColor = System.Drawing.Color.Crimson
        Me.QB3passrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB3passrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB3passrating.ForeColor = System.Drawing.Color.White
        Me.QB3passrating.Location = New System.Drawing.Point(308, 76)
        Me.QB3passrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB3passrating.Name = "QB3passrating"
        Me.QB3passrating.Size = New System.Drawing.Size(34, 24)
        Me.QB3passrating.TabIndex = 696
        Me.QB3passrating.Text = "70"
        Me.QB3passrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB2runrating
        '
        Me.QB2runrating.BackColor = System.Drawing.Color.Crimson
        Me.QB2runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB2runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB2runrating.ForeColor = System.Drawing.Color.White
        Me.QB2runrating.Location = New System.Drawing.Point(504, 50)
        Me.QB2runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB2runrating.Name = "QB2runrating"
        Me.QB2runrating.Size = New System.Drawing.Size(34, 24)
        Me.QB2runrating.TabIndex = 695
        Me.QB2runrating.Text = "70"
        Me.QB2runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB2aud
        '
        Me.QB2aud.BackColor = System.Drawing.Color.SeaGreen
        Me.QB2aud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB2aud.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB2aud.ForeColor = System.Drawing.Color.White
        Me.QB2aud.Location = New System.Drawing.Point(395, 50)
        Me.QB2aud.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB2aud.Name = "QB2aud"
        Me.QB2aud.Size = New System.Drawing.Size(21, 24)
        Me.QB2aud.TabIndex = 694
        Me.QB2aud.Text = "B"
        Me.QB2aud.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB2passrating
        '
        Me.QB2passrating.BackColor = System.Drawing.Color.Crimson
        Me.QB2passrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB2passrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB2passrating.ForeColor = System.Drawing.Color.White
        Me.QB2passrating.Location = New System.Drawing.Point(308, 50)
        Me.QB2passrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB2passrating.Name = "QB2passrating"
        Me.QB2passrating.Size = New System.Drawing.Size(34, 24)
        Me.QB2passrating.TabIndex = 693
        Me.QB2passrating.Text = "70"
        Me.QB2passrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB1runrating
        '
        Me.QB1runrating.BackColor = System.Drawing.Color.Crimson
        Me.QB1runrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB1runrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB1runrating.ForeColor = System.Drawing.Color.White
        Me.QB1runrating.Location = New System.Drawing.Point(504, 25)
        Me.QB1runrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB1runrating.Name = "QB1runrating"
        Me.QB1runrating.Size = New System.Drawing.Size(34, 24)
        Me.QB1runrating.TabIndex = 692
        Me.QB1runrating.Text = "70"
        Me.QB1runrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB1aud
        '
        Me.QB1aud.BackColor = System.Drawing.Color.SeaGreen
        Me.QB1aud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB1aud.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB1aud.ForeColor = System.Drawing.Color.White
        Me.QB1aud.Location = New System.Drawing.Point(395, 25)
        Me.QB1aud.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB1aud.Name = "QB1aud"
        Me.QB1aud.Size = New System.Drawing.Size(21, 24)
        Me.QB1aud.TabIndex = 691
        Me.QB1aud.Text = "B"
        Me.QB1aud.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QB1passrating
        '
        Me.QB1passrating.BackColor = System.Drawing.Color.Crimson
        Me.QB1passrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QB1passrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QB1passrating.ForeColor = System.Drawing.Color.White
        Me.QB1passrating.Location = New System.Drawing.Point(308, 25)
        Me.QB1passrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QB1passrating.Name = "QB1passrating"
        Me.QB1passrating.Size = New System.Drawing.Size(34, 24)
        Me.QB1passrating.TabIndex = 690
        Me.QB1passrating.Text = "70"
        Me.QB1passrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WR7exp
        '
        Me.WR7exp.Location = New System.Drawing.Point(1029, 449)
        Me.WR7exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7exp.Name = "WR7exp"
        Me.WR7exp.Size = New System.Drawing.Size(25, 22)
        Me.WR7exp.TabIndex = 194
        Me.WR7exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8exp
        '
        Me.WR8exp.Location = New System.Drawing.Point(1029, 475)
        Me.WR8exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8exp.Name = "WR8exp"
        Me.WR8exp.Size = New System.Drawing.Size(25, 22)
        Me.WR8exp.TabIndex = 207
        Me.WR8exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6exp
        '
        Me.WR6exp.Location = New System.Drawing.Point(1029, 423)
        Me.WR6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6exp.Name = "WR6exp"
        Me.WR6exp.Size = New System.Drawing.Size(25, 22)
        Me.WR6exp.TabIndex = 181
        Me.WR6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4exp
        '
        Me.WR4exp.Location = New System.Drawing.Point(1029, 372)
        Me.WR4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4exp.Name = "WR4exp"
        Me.WR4exp.Size = New System.Drawing.Size(25, 22)
        Me.WR4exp.TabIndex = 155
        Me.WR4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5exp
        '
        Me.WR5exp.Location = New System.Drawing.Point(1029, 398)
        Me.WR5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5exp.Name = "WR5exp"
        Me.WR5exp.Size = New System.Drawing.Size(25, 22)
        Me.WR5exp.TabIndex = 168
        Me.WR5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(1024, 277)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(34, 15)
        Me.Label95.TabIndex = 684
        Me.Label95.Text = "EXP"
        '
        'WR1exp
        '
        Me.WR1exp.Location = New System.Drawing.Point(1029, 294)
        Me.WR1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1exp.Name = "WR1exp"
        Me.WR1exp.Size = New System.Drawing.Size(25, 22)
        Me.WR1exp.TabIndex = 117
        Me.WR1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2exp
        '
        Me.WR2exp.Location = New System.Drawing.Point(1029, 320)
        Me.WR2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2exp.Name = "WR2exp"
        Me.WR2exp.Size = New System.Drawing.Size(25, 22)
        Me.WR2exp.TabIndex = 129
        Me.WR2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3exp
        '
        Me.WR3exp.Location = New System.Drawing.Point(1029, 346)
        Me.WR3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3exp.Name = "WR3exp"
        Me.WR3exp.Size = New System.Drawing.Size(25, 22)
        Me.WR3exp.TabIndex = 142
        Me.WR3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB4exp
        '
        Me.RB4exp.Location = New System.Drawing.Point(1028, 224)
        Me.RB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB4exp.Name = "RB4exp"
        Me.RB4exp.Size = New System.Drawing.Size(25, 22)
        Me.RB4exp.TabIndex = 91
        Me.RB4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB5exp
        '
        Me.RB5exp.Location = New System.Drawing.Point(1028, 250)
        Me.RB5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB5exp.Name = "RB5exp"
        Me.RB5exp.Size = New System.Drawing.Size(25, 22)
        Me.RB5exp.TabIndex = 104
        Me.RB5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(1024, 130)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(34, 15)
        Me.Label96.TabIndex = 678
        Me.Label96.Text = "EXP"
        '
        'RB1exp
        '
        Me.RB1exp.Location = New System.Drawing.Point(1028, 146)
        Me.RB1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1exp.Name = "RB1exp"
        Me.RB1exp.Size = New System.Drawing.Size(25, 22)
        Me.RB1exp.TabIndex = 52
        Me.RB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2exp
        '
        Me.RB2exp.Location = New System.Drawing.Point(1028, 172)
        Me.RB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2exp.Name = "RB2exp"
        Me.RB2exp.Size = New System.Drawing.Size(25, 22)
        Me.RB2exp.TabIndex = 65
        Me.RB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3exp
        '
        Me.RB3exp.Location = New System.Drawing.Point(1028, 198)
        Me.RB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3exp.Name = "RB3exp"
        Me.RB3exp.Size = New System.Drawing.Size(25, 22)
        Me.RB3exp.TabIndex = 78
        Me.RB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB4exp
        '
        Me.QB4exp.Location = New System.Drawing.Point(785, 102)
        Me.QB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB4exp.Name = "QB4exp"
        Me.QB4exp.Size = New System.Drawing.Size(25, 22)
        Me.QB4exp.TabIndex = 39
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
        Me.QB1exp.TabIndex = 9
        Me.QB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2exp
        '
        Me.QB2exp.Location = New System.Drawing.Point(785, 50)
        Me.QB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2exp.Name = "QB2exp"
        Me.QB2exp.Size = New System.Drawing.Size(25, 22)
        Me.QB2exp.TabIndex = 19
        Me.QB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB3exp
        '
        Me.QB3exp.Location = New System.Drawing.Point(785, 76)
        Me.QB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB3exp.Name = "QB3exp"
        Me.QB3exp.Size = New System.Drawing.Size(25, 22)
        Me.QB3exp.TabIndex = 29
        Me.QB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7pr
        '
        Me.WR7pr.Location = New System.Drawing.Point(715, 449)
        Me.WR7pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7pr.Name = "WR7pr"
        Me.WR7pr.Size = New System.Drawing.Size(25, 22)
        Me.WR7pr.TabIndex = 191
        Me.WR7pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7pryds
        '
        Me.WR7pryds.Location = New System.Drawing.Point(741, 449)
        Me.WR7pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7pryds.Name = "WR7pryds"
        Me.WR7pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR7pryds.TabIndex = 192
        Me.WR7pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8pr
        '
        Me.WR8pr.Location = New System.Drawing.Point(715, 475)
        Me.WR8pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8pr.Name = "WR8pr"
        Me.WR8pr.Size = New System.Drawing.Size(25, 22)
        Me.WR8pr.TabIndex = 204
        Me.WR8pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8pryds
        '
        Me.WR8pryds.Location = New System.Drawing.Point(741, 475)
        Me.WR8pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8pryds.Name = "WR8pryds"
        Me.WR8pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR8pryds.TabIndex = 205
        Me.WR8pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7kr
        '
        Me.WR7kr.Location = New System.Drawing.Point(605, 449)
        Me.WR7kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7kr.Name = "WR7kr"
        Me.WR7kr.Size = New System.Drawing.Size(25, 22)
        Me.WR7kr.TabIndex = 189
        Me.WR7kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7kryds
        '
        Me.WR7kryds.Location = New System.Drawing.Point(632, 449)
        Me.WR7kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7kryds.Name = "WR7kryds"
        Me.WR7kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR7kryds.TabIndex = 190
        Me.WR7kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8kr
        '
        Me.WR8kr.Location = New System.Drawing.Point(605, 475)
        Me.WR8kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8kr.Name = "WR8kr"
        Me.WR8kr.Size = New System.Drawing.Size(25, 22)
        Me.WR8kr.TabIndex = 202
        Me.WR8kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8kryds
        '
        Me.WR8kryds.Location = New System.Drawing.Point(632, 475)
        Me.WR8kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8kryds.Name = "WR8kryds"
        Me.WR8kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR8kryds.TabIndex = 203
        Me.WR8kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7rec
        '
        Me.WR7rec.Location = New System.Drawing.Point(485, 449)
        Me.WR7rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7rec.Name = "WR7rec"
        Me.WR7rec.Size = New System.Drawing.Size(36, 22)
        Me.WR7rec.TabIndex = 187
        Me.WR7rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7yds
        '
        Me.WR7yds.Location = New System.Drawing.Point(523, 449)
        Me.WR7yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7yds.Name = "WR7yds"
        Me.WR7yds.Size = New System.Drawing.Size(44, 22)
        Me.WR7yds.TabIndex = 188
        Me.WR7yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8rec
        '
        Me.WR8rec.Location = New System.Drawing.Point(485, 475)
        Me.WR8rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8rec.Name = "WR8rec"
        Me.WR8rec.Size = New System.Drawing.Size(36, 22)
        Me.WR8rec.TabIndex = 200
        Me.WR8rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8yds
        '
        Me.WR8yds.Location = New System.Drawing.Point(523, 475)
        Me.WR8yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8yds.Name = "WR8yds"
        Me.WR8yds.Size = New System.Drawing.Size(44, 22)
        Me.WR8yds.TabIndex = 201
        Me.WR8yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8style
        '
        Me.WR8style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR8style.FormattingEnabled = True
        Me.WR8style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR8style.Location = New System.Drawing.Point(380, 474)
        Me.WR8style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8style.Name = "WR8style"
        Me.WR8style.Size = New System.Drawing.Size(103, 24)
        Me.WR8style.TabIndex = 199
        '
        'WR7style
        '
        Me.WR7style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR7style.FormattingEnabled = True
        Me.WR7style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR7style.Location = New System.Drawing.Point(380, 448)
        Me.WR7style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7style.Name = "WR7style"
        Me.WR7style.Size = New System.Drawing.Size(103, 24)
        Me.WR7style.TabIndex = 186
        '
        'WR7fml
        '
        Me.WR7fml.Location = New System.Drawing.Point(317, 448)
        Me.WR7fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7fml.Name = "WR7fml"
        Me.WR7fml.Size = New System.Drawing.Size(25, 22)
        Me.WR7fml.TabIndex = 185
        Me.WR7fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8fml
        '
        Me.WR8fml.Location = New System.Drawing.Point(317, 474)
        Me.WR8fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8fml.Name = "WR8fml"
        Me.WR8fml.Size = New System.Drawing.Size(25, 22)
        Me.WR8fml.TabIndex = 198
        Me.WR8fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8notes
        '
        Me.WR8notes.Location = New System.Drawing.Point(817, 475)
        Me.WR8notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8notes.Name = "WR8notes"
        Me.WR8notes.Size = New System.Drawing.Size(209, 22)
        Me.WR8notes.TabIndex = 206
        '
        'WR7notes
        '
        Me.WR7notes.Location = New System.Drawing.Point(817, 449)
        Me.WR7notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7notes.Name = "WR7notes"
        Me.WR7notes.Size = New System.Drawing.Size(209, 22)
        Me.WR7notes.TabIndex = 193
        '
        'WR7name
        '
        Me.WR7name.Location = New System.Drawing.Point(31, 448)
        Me.WR7name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7name.Name = "WR7name"
        Me.WR7name.Size = New System.Drawing.Size(199, 22)
        Me.WR7name.TabIndex = 182
        '
        'WR7car
        '
        Me.WR7car.Location = New System.Drawing.Point(233, 448)
        Me.WR7car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7car.Name = "WR7car"
        Me.WR7car.Size = New System.Drawing.Size(36, 22)
        Me.WR7car.TabIndex = 183
        Me.WR7car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR7caryds
        '
        Me.WR7caryds.Location = New System.Drawing.Point(271, 448)
        Me.WR7caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7caryds.Name = "WR7caryds"
        Me.WR7caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR7caryds.TabIndex = 184
        Me.WR7caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8name
        '
        Me.WR8name.Location = New System.Drawing.Point(31, 474)
        Me.WR8name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8name.Name = "WR8name"
        Me.WR8name.Size = New System.Drawing.Size(199, 22)
        Me.WR8name.TabIndex = 195
        '
        'WR8car
        '
        Me.WR8car.Location = New System.Drawing.Point(233, 474)
        Me.WR8car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8car.Name = "WR8car"
        Me.WR8car.Size = New System.Drawing.Size(36, 22)
        Me.WR8car.TabIndex = 196
        Me.WR8car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR8caryds
        '
        Me.WR8caryds.Location = New System.Drawing.Point(271, 474)
        Me.WR8caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8caryds.Name = "WR8caryds"
        Me.WR8caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR8caryds.TabIndex = 197
        Me.WR8caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6pr
        '
        Me.WR6pr.Location = New System.Drawing.Point(715, 423)
        Me.WR6pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6pr.Name = "WR6pr"
        Me.WR6pr.Size = New System.Drawing.Size(25, 22)
        Me.WR6pr.TabIndex = 178
        Me.WR6pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6pryds
        '
        Me.WR6pryds.Location = New System.Drawing.Point(741, 423)
        Me.WR6pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6pryds.Name = "WR6pryds"
        Me.WR6pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR6pryds.TabIndex = 179
        Me.WR6pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6kr
        '
        Me.WR6kr.Location = New System.Drawing.Point(605, 423)
        Me.WR6kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6kr.Name = "WR6kr"
        Me.WR6kr.Size = New System.Drawing.Size(25, 22)
        Me.WR6kr.TabIndex = 176
        Me.WR6kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6kryds
        '
        Me.WR6kryds.Location = New System.Drawing.Point(632, 423)
        Me.WR6kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6kryds.Name = "WR6kryds"
        Me.WR6kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR6kryds.TabIndex = 177
        Me.WR6kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6rec
        '
        Me.WR6rec.Location = New System.Drawing.Point(485, 423)
        Me.WR6rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6rec.Name = "WR6rec"
        Me.WR6rec.Size = New System.Drawing.Size(36, 22)
        Me.WR6rec.TabIndex = 174
        Me.WR6rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6yds
        '
        Me.WR6yds.Location = New System.Drawing.Point(523, 423)
        Me.WR6yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6yds.Name = "WR6yds"
        Me.WR6yds.Size = New System.Drawing.Size(44, 22)
        Me.WR6yds.TabIndex = 175
        Me.WR6yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6style
        '
        Me.WR6style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR6style.FormattingEnabled = True
        Me.WR6style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR6style.Location = New System.Drawing.Point(380, 422)
        Me.WR6style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6style.Name = "WR6style"
        Me.WR6style.Size = New System.Drawing.Size(103, 24)
        Me.WR6style.TabIndex = 173
        '
        'WR6fml
        '
        Me.WR6fml.Location = New System.Drawing.Point(317, 422)
        Me.WR6fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6fml.Name = "WR6fml"
        Me.WR6fml.Size = New System.Drawing.Size(25, 22)
        Me.WR6fml.TabIndex = 172
        Me.WR6fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6notes
        '
        Me.WR6notes.Location = New System.Drawing.Point(817, 423)
        Me.WR6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6notes.Name = "WR6notes"
        Me.WR6notes.Size = New System.Drawing.Size(209, 22)
        Me.WR6notes.TabIndex = 180
        '
        'WR6name
        '
        Me.WR6name.Location = New System.Drawing.Point(31, 422)
        Me.WR6name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6name.Name = "WR6name"
        Me.WR6name.Size = New System.Drawing.Size(199, 22)
        Me.WR6name.TabIndex = 169
        '
        'WR6car
        '
        Me.WR6car.Location = New System.Drawing.Point(233, 422)
        Me.WR6car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6car.Name = "WR6car"
        Me.WR6car.Size = New System.Drawing.Size(36, 22)
        Me.WR6car.TabIndex = 170
        Me.WR6car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR6caryds
        '
        Me.WR6caryds.Location = New System.Drawing.Point(271, 422)
        Me.WR6caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6caryds.Name = "WR6caryds"
        Me.WR6caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR6caryds.TabIndex = 171
        Me.WR6caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4pr
        '
        Me.WR4pr.Location = New System.Drawing.Point(715, 372)
        Me.WR4pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4pr.Name = "WR4pr"
        Me.WR4pr.Size = New System.Drawing.Size(25, 22)
        Me.WR4pr.TabIndex = 152
        Me.WR4pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4pryds
        '
        Me.WR4pryds.Location = New System.Drawing.Point(741, 372)
        Me.WR4pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4pryds.Name = "WR4pryds"
        Me.WR4pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR4pryds.TabIndex = 153
        Me.WR4pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5pr
        '
        Me.WR5pr.Location = New System.Drawing.Point(715, 398)
        Me.WR5pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5pr.Name = "WR5pr"
        Me.WR5pr.Size = New System.Drawing.Size(25, 22)
        Me.WR5pr.TabIndex = 165
        Me.WR5pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5pryds
        '
        Me.WR5pryds.Location = New System.Drawing.Point(741, 398)
        Me.WR5pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5pryds.Name = "WR5pryds"
        Me.WR5pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR5pryds.TabIndex = 166
        Me.WR5pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4kr
        '
        Me.WR4kr.Location = New System.Drawing.Point(605, 372)
        Me.WR4kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4kr.Name = "WR4kr"
        Me.WR4kr.Size = New System.Drawing.Size(25, 22)
        Me.WR4kr.TabIndex = 150
        Me.WR4kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4kryds
        '
        Me.WR4kryds.Location = New System.Drawing.Point(632, 372)
        Me.WR4kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4kryds.Name = "WR4kryds"
        Me.WR4kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR4kryds.TabIndex = 151
        Me.WR4kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5kr
        '
        Me.WR5kr.Location = New System.Drawing.Point(605, 398)
        Me.WR5kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5kr.Name = "WR5kr"
        Me.WR5kr.Size = New System.Drawing.Size(25, 22)
        Me.WR5kr.TabIndex = 163
        Me.WR5kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5kryds
        '
        Me.WR5kryds.Location = New System.Drawing.Point(632, 398)
        Me.WR5kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5kryds.Name = "WR5kryds"
        Me.WR5kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR5kryds.TabIndex = 164
        Me.WR5kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4rec
        '
        Me.WR4rec.Location = New System.Drawing.Point(485, 372)
        Me.WR4rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4rec.Name = "WR4rec"
        Me.WR4rec.Size = New System.Drawing.Size(36, 22)
        Me.WR4rec.TabIndex = 148
        Me.WR4rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4yds
        '
        Me.WR4yds.Location = New System.Drawing.Point(523, 372)
        Me.WR4yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4yds.Name = "WR4yds"
        Me.WR4yds.Size = New System.Drawing.Size(44, 22)
        Me.WR4yds.TabIndex = 149
        Me.WR4yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5rec
        '
        Me.WR5rec.Location = New System.Drawing.Point(485, 398)
        Me.WR5rec.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5rec.Name = "WR5rec"
        Me.WR5rec.Size = New System.Drawing.Size(36, 22)
        Me.WR5rec.TabIndex = 161
        Me.WR5rec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5yds
        '
        Me.WR5yds.Location = New System.Drawing.Point(523, 398)
        Me.WR5yds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5yds.Name = "WR5yds"
        Me.WR5yds.Size = New System.Drawing.Size(44, 22)
        Me.WR5yds.TabIndex = 162
        Me.WR5yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5style
        '
        Me.WR5style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR5style.FormattingEnabled = True
        Me.WR5style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR5style.Location = New System.Drawing.Point(380, 396)
        Me.WR5style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5style.Name = "WR5style"
        Me.WR5style.Size = New System.Drawing.Size(103, 24)
        Me.WR5style.TabIndex = 160
        '
        'WR4style
        '
        Me.WR4style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR4style.FormattingEnabled = True
        Me.WR4style.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WR4style.Location = New System.Drawing.Point(380, 370)
        Me.WR4style.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4style.Name = "WR4style"
        Me.WR4style.Size = New System.Drawing.Size(103, 24)
        Me.WR4style.TabIndex = 147
        '
        'WR4fml
        '
        Me.WR4fml.Location = New System.Drawing.Point(317, 370)
        Me.WR4fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4fml.Name = "WR4fml"
        Me.WR4fml.Size = New System.Drawing.Size(25, 22)
        Me.WR4fml.TabIndex = 146
        Me.WR4fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5fml
        '
        Me.WR5fml.Location = New System.Drawing.Point(317, 396)
        Me.WR5fml.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5fml.Name = "WR5fml"
        Me.WR5fml.Size = New System.Drawing.Size(25, 22)
        Me.WR5fml.TabIndex = 159
        Me.WR5fml.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5notes
        '
        Me.WR5notes.Location = New System.Drawing.Point(817, 398)
        Me.WR5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5notes.Name = "WR5notes"
        Me.WR5notes.Size = New System.Drawing.Size(209, 22)
        Me.WR5notes.TabIndex = 167
        '
        'WR4notes
        '
        Me.WR4notes.Location = New System.Drawing.Point(817, 372)
        Me.WR4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4notes.Name = "WR4notes"
        Me.WR4notes.Size = New System.Drawing.Size(209, 22)
        Me.WR4notes.TabIndex = 154
        '
        'WR4name
        '
        Me.WR4name.Location = New System.Drawing.Point(31, 370)
        Me.WR4name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4name.Name = "WR4name"
        Me.WR4name.Size = New System.Drawing.Size(199, 22)
        Me.WR4name.TabIndex = 143
        '
        'WR4car
        '
        Me.WR4car.Location = New System.Drawing.Point(233, 370)
        Me.WR4car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4car.Name = "WR4car"
        Me.WR4car.Size = New System.Drawing.Size(36, 22)
        Me.WR4car.TabIndex = 144
        Me.WR4car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR4caryds
        '
        Me.WR4caryds.Location = New System.Drawing.Point(271, 370)
        Me.WR4caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR4caryds.Name = "WR4caryds"
        Me.WR4caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR4caryds.TabIndex = 145
        Me.WR4caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5name
        '
        Me.WR5name.Location = New System.Drawing.Point(31, 396)
        Me.WR5name.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5name.Name = "WR5name"
        Me.WR5name.Size = New System.Drawing.Size(199, 22)
        Me.WR5name.TabIndex = 156
        '
        'WR5car
        '
        Me.WR5car.Location = New System.Drawing.Point(233, 396)
        Me.WR5car.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5car.Name = "WR5car"
        Me.WR5car.Size = New System.Drawing.Size(36, 22)
        Me.WR5car.TabIndex = 157
        Me.WR5car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR5caryds
        '
        Me.WR5caryds.Location = New System.Drawing.Point(271, 396)
        Me.WR5caryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR5caryds.Name = "WR5caryds"
        Me.WR5caryds.Size = New System.Drawing.Size(45, 22)
        Me.WR5caryds.TabIndex = 158
        Me.WR5caryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(744, 277)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 15)
        Me.Label6.TabIndex = 609
        Me.Label6.Text = "YDS"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(716, 277)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(26, 15)
        Me.Label48.TabIndex = 608
        Me.Label48.Text = "PR"
        '
        'WR1pr
        '
        Me.WR1pr.Location = New System.Drawing.Point(715, 294)
        Me.WR1pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1pr.Name = "WR1pr"
        Me.WR1pr.Size = New System.Drawing.Size(25, 22)
        Me.WR1pr.TabIndex = 114
        Me.WR1pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR1pryds
        '
        Me.WR1pryds.Location = New System.Drawing.Point(741, 294)
        Me.WR1pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1pryds.Name = "WR1pryds"
        Me.WR1pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR1pryds.TabIndex = 115
        Me.WR1pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2pr
        '
        Me.WR2pr.Location = New System.Drawing.Point(715, 320)
        Me.WR2pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2pr.Name = "WR2pr"
        Me.WR2pr.Size = New System.Drawing.Size(25, 22)
        Me.WR2pr.TabIndex = 126
        Me.WR2pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2pryds
        '
        Me.WR2pryds.Location = New System.Drawing.Point(741, 320)
        Me.WR2pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2pryds.Name = "WR2pryds"
        Me.WR2pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR2pryds.TabIndex = 127
        Me.WR2pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3pr
        '
        Me.WR3pr.Location = New System.Drawing.Point(715, 346)
        Me.WR3pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3pr.Name = "WR3pr"
        Me.WR3pr.Size = New System.Drawing.Size(25, 22)
        Me.WR3pr.TabIndex = 139
        Me.WR3pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3pryds
        '
        Me.WR3pryds.Location = New System.Drawing.Point(741, 346)
        Me.WR3pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3pryds.Name = "WR3pryds"
        Me.WR3pryds.Size = New System.Drawing.Size(36, 22)
        Me.WR3pryds.TabIndex = 140
        Me.WR3pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(637, 277)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(34, 15)
        Me.Label50.TabIndex = 601
        Me.Label50.Text = "YDS"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(607, 277)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(26, 15)
        Me.Label51.TabIndex = 600
        Me.Label51.Text = "KR"
        '
        'WR1kr
        '
        Me.WR1kr.Location = New System.Drawing.Point(605, 294)
        Me.WR1kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1kr.Name = "WR1kr"
        Me.WR1kr.Size = New System.Drawing.Size(25, 22)
        Me.WR1kr.TabIndex = 112
        Me.WR1kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR1kryds
        '
        Me.WR1kryds.Location = New System.Drawing.Point(632, 294)
        Me.WR1kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR1kryds.Name = "WR1kryds"
        Me.WR1kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR1kryds.TabIndex = 113
        Me.WR1kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2kr
        '
        Me.WR2kr.Location = New System.Drawing.Point(605, 320)
        Me.WR2kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2kr.Name = "WR2kr"
        Me.WR2kr.Size = New System.Drawing.Size(25, 22)
        Me.WR2kr.TabIndex = 124
        Me.WR2kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR2kryds
        '
        Me.WR2kryds.Location = New System.Drawing.Point(632, 320)
        Me.WR2kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR2kryds.Name = "WR2kryds"
        Me.WR2kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR2kryds.TabIndex = 125
        Me.WR2kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3kr
        '
        Me.WR3kr.Location = New System.Drawing.Point(605, 346)
        Me.WR3kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3kr.Name = "WR3kr"
        Me.WR3kr.Size = New System.Drawing.Size(25, 22)
        Me.WR3kr.TabIndex = 137
        Me.WR3kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WR3kryds
        '
        Me.WR3kryds.Location = New System.Drawing.Point(632, 346)
        Me.WR3kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.WR3kryds.Name = "WR3kryds"
        Me.WR3kryds.Size = New System.Drawing.Size(44, 22)
        Me.WR3kryds.TabIndex = 138
        Me.WR3kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(532, 277)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(34, 15)
        Me.Label54.TabIndex = 593
        Me.Label54.Text = "YDS"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
    End Sub

End Class
