Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.DL3SKrating.Name = "DL3SKrating"
        Me.DL3SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DL3SKrating.TabIndex = 823
        Me.DL3SKrating.Text = "70"
        Me.DL3SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DL2SKrating
        Me.DL2SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL2SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL2SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL2SKrating.ForeColor = System.Drawing.Color.White
        Me.DL2SKrating.Location = New System.Drawing.Point(496, 390)
        Me.DL2SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL2SKrating.Name = "DL2SKrating"
        Me.DL2SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DL2SKrating.TabIndex = 822
        Me.DL2SKrating.Text = "70"
        Me.DL2SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DL1SKrating
        Me.DL1SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL1SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL1SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL1SKrating.ForeColor = System.Drawing.Color.White
        Me.DL1SKrating.Location = New System.Drawing.Point(496, 366)
        Me.DL1SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DL1SKrating.Name = "DL1SKrating"
        Me.DL1SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DL1SKrating.TabIndex = 821
        Me.DL1SKrating.Text = "70"
        Me.DL1SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB6TFLrating
        Me.LB6TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB6TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB6TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB6TFLrating.Location = New System.Drawing.Point(352, 324)
        Me.LB6TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB6TFLrating.Name = "LB6TFLrating"
        Me.LB6TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.LB6TFLrating.TabIndex = 820
        Me.LB6TFLrating.Text = "70"
        Me.LB6TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB5TFLrating
        Me.LB5TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB5TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB5TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB5TFLrating.Location = New System.Drawing.Point(352, 299)
        Me.LB5TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB5TFLrating.Name = "LB5TFLrating"
        Me.LB5TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.LB5TFLrating.TabIndex = 819
        Me.LB5TFLrating.Text = "70"
        Me.LB5TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB4TFLrating
        Me.LB4TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB4TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB4TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB4TFLrating.Location = New System.Drawing.Point(352, 274)
        Me.LB4TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB4TFLrating.Name = "LB4TFLrating"
        Me.LB4TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.LB4TFLrating.TabIndex = 818
        Me.LB4TFLrating.Text = "70"
        Me.LB4TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB3TFLrating
        Me.LB3TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB3TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB3TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB3TFLrating.Location = New System.Drawing.Point(352, 250)
        Me.LB3TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB3TFLrating.Name = "LB3TFLrating"
        Me.LB3TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.LB3TFLrating.TabIndex = 817
        Me.LB3TFLrating.Text = "70"
        Me.LB3TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB2TFLrating
        Me.LB2TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB2TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB2TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB2TFLrating.Location = New System.Drawing.Point(352, 225)
        Me.LB2TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB2TFLrating.Name = "LB2TFLrating"
        Me.LB2TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.LB2TFLrating.TabIndex = 816
        Me.LB2TFLrating.Text = "70"
        Me.LB2TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB1TFLrating
        Me.LB1TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB1TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB1TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB1TFLrating.Location = New System.Drawing.Point(352, 201)
        Me.LB1TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB1TFLrating.Name = "LB1TFLrating"
        Me.LB1TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.LB1TFLrating.TabIndex = 815
        Me.LB1TFLrating.Text = "70"
        Me.LB1TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB6INTrating
        Me.LB6INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB6INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB6INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6INTrating.ForeColor = System.Drawing.Color.White
        Me.LB6INTrating.Location = New System.Drawing.Point(424, 324)
        Me.LB6INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB6INTrating.Name = "LB6INTrating"
        Me.LB6INTrating.Size = New System.Drawing.Size(34, 24)
        Me.LB6INTrating.TabIndex = 814
        Me.LB6INTrating.Text = "70"
        Me.LB6INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB5INTrating
        Me.LB5INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB5INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB5INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5INTrating.ForeColor = System.Drawing.Color.White
        Me.LB5INTrating.Location = New System.Drawing.Point(424, 299)
        Me.LB5INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB5INTrating.Name = "LB5INTrating"
        Me.LB5INTrating.Size = New System.Drawing.Size(34, 24)
        Me.LB5INTrating.TabIndex = 813
        Me.LB5INTrating.Text = "70"
        Me.LB5INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB4INTrating
        Me.LB4INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB4INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB4INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4INTrating.ForeColor = System.Drawing.Color.White
        Me.LB4INTrating.Location = New System.Drawing.Point(424, 274)
        Me.LB4INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB4INTrating.Name = "LB4INTrating"
        Me.LB4INTrating.Size = New System.Drawing.Size(34, 24)
        Me.LB4INTrating.TabIndex = 812
        Me.LB4INTrating.Text = "70"
        Me.LB4INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB3INTrating
        Me.LB3INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB3INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB3INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3INTrating.ForeColor = System.Drawing.Color.White
        Me.LB3INTrating.Location = New System.Drawing.Point(424, 250)
        Me.LB3INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB3INTrating.Name = "LB3INTrating"
        Me.LB3INTrating.Size = New System.Drawing.Size(34, 24)
        Me.LB3INTrating.TabIndex = 811
        Me.LB3INTrating.Text = "70"
        Me.LB3INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB2INTrating
        Me.LB2INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB2INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB2INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2INTrating.ForeColor = System.Drawing.Color.White
        Me.LB2INTrating.Location = New System.Drawing.Point(424, 225)
        Me.LB2INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB2INTrating.Name = "LB2INTrating"
        Me.LB2INTrating.Size = New System.Drawing.Size(34, 24)
        Me.LB2INTrating.TabIndex = 810
        Me.LB2INTrating.Text = "70"
        Me.LB2INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB1INTrating
        Me.LB1INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB1INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB1INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1INTrating.ForeColor = System.Drawing.Color.White
        Me.LB1INTrating.Location = New System.Drawing.Point(424, 201)
        Me.LB1INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB1INTrating.Name = "LB1INTrating"
        Me.LB1INTrating.Size = New System.Drawing.Size(34, 24)
        Me.LB1INTrating.TabIndex = 809
        Me.LB1INTrating.Text = "70"
        Me.LB1INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB6SKrating
        Me.LB6SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB6SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB6SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6SKrating.ForeColor = System.Drawing.Color.White
        Me.LB6SKrating.Location = New System.Drawing.Point(496, 324)
        Me.LB6SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB6SKrating.Name = "LB6SKrating"
        Me.LB6SKrating.Size = New System.Drawing.Size(34, 24)
        Me.LB6SKrating.TabIndex = 808
        Me.LB6SKrating.Text = "70"
        Me.LB6SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB5SKrating
        Me.LB5SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB5SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB5SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5SKrating.ForeColor = System.Drawing.Color.White
        Me.LB5SKrating.Location = New System.Drawing.Point(496, 299)
        Me.LB5SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB5SKrating.Name = "LB5SKrating"
        Me.LB5SKrating.Size = New System.Drawing.Size(34, 24)
        Me.LB5SKrating.TabIndex = 807
        Me.LB5SKrating.Text = "70"
        Me.LB5SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB4SKrating
        Me.LB4SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB4SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB4SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4SKrating.ForeColor = System.Drawing.Color.White
        Me.LB4SKrating.Location = New System.Drawing.Point(496, 274)
        Me.LB4SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB4SKrating.Name = "LB4SKrating"
        Me.LB4SKrating.Size = New System.Drawing.Size(34, 24)
        Me.LB4SKrating.TabIndex = 806
        Me.LB4SKrating.Text = "70"
        Me.LB4SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB3SKrating
        Me.LB3SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB3SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB3SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3SKrating.ForeColor = System.Drawing.Color.White
        Me.LB3SKrating.Location = New System.Drawing.Point(496, 250)
        Me.LB3SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB3SKrating.Name = "LB3SKrating"
        Me.LB3SKrating.Size = New System.Drawing.Size(34, 24)
        Me.LB3SKrating.TabIndex = 805
        Me.LB3SKrating.Text = "70"
        Me.LB3SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB2SKrating
        Me.LB2SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB2SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB2SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2SKrating.ForeColor = System.Drawing.Color.White
        Me.LB2SKrating.Location = New System.Drawing.Point(496, 225)
        Me.LB2SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB2SKrating.Name = "LB2SKrating"
        Me.LB2SKrating.Size = New System.Drawing.Size(34, 24)
        Me.LB2SKrating.TabIndex = 804
        Me.LB2SKrating.Text = "70"
        Me.LB2SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LB1SKrating
        Me.LB1SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB1SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB1SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1SKrating.ForeColor = System.Drawing.Color.White
        Me.LB1SKrating.Location = New System.Drawing.Point(496, 201)
        Me.LB1SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB1SKrating.Name = "LB1SKrating"
        Me.LB1SKrating.Size = New System.Drawing.Size(34, 24)
        Me.LB1SKrating.TabIndex = 803
        Me.LB1SKrating.Text = "70"
        Me.LB1SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DL6gp
        Me.DL6gp.Location = New System.Drawing.Point(244, 489)
        Me.DL6gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6gp.Name = "DL6gp"
        Me.DL6gp.Size = New System.Drawing.Size(29, 22)
        Me.DL6gp.TabIndex = 161
        Me.DL6gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL5gp
        Me.DL5gp.Location = New System.Drawing.Point(244, 464)
        Me.DL5gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5gp.Name = "DL5gp"
        Me.DL5gp.Size = New System.Drawing.Size(29, 22)
        Me.DL5gp.TabIndex = 153
        Me.DL5gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label216
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(247, 350)
        Me.Label216.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(26, 15)
        Me.Label216.TabIndex = 800
        Me.Label216.Text = "GP"
        'DL2gp
        Me.DL2gp.Location = New System.Drawing.Point(244, 390)
        Me.DL2gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2gp.Name = "DL2gp"
        Me.DL2gp.Size = New System.Drawing.Size(29, 22)
        Me.DL2gp.TabIndex = 129
        Me.DL2gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL3gp
        Me.DL3gp.Location = New System.Drawing.Point(244, 415)
        Me.DL3gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3gp.Name = "DL3gp"
        Me.DL3gp.Size = New System.Drawing.Size(29, 22)
        Me.DL3gp.TabIndex = 137
        Me.DL3gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL4gp
        Me.DL4gp.Location = New System.Drawing.Point(244, 439)
        Me.DL4gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4gp.Name = "DL4gp"
        Me.DL4gp.Size = New System.Drawing.Size(29, 22)
        Me.DL4gp.TabIndex = 145
        Me.DL4gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL1gp
        Me.DL1gp.Location = New System.Drawing.Point(244, 366)
        Me.DL1gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1gp.Name = "DL1gp"
        Me.DL1gp.Size = New System.Drawing.Size(29, 22)
        Me.DL1gp.TabIndex = 121
        Me.DL1gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB6gp
        Me.LB6gp.Location = New System.Drawing.Point(244, 324)
        Me.LB6gp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6gp.Name = "LB6gp"
        Me.LB6gp.Size = New System.Drawing.Size(29, 22)
        Me.LB6gp.TabIndex = 113
        Me.LB6gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB5gp
        Me.LB5gp.Location = New System.Drawing.Point(244, 299)
        Me.LB5gp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5gp.Name = "LB5gp"
        Me.LB5gp.Size = New System.Drawing.Size(29, 22)
        Me.LB5gp.TabIndex = 105
        Me.LB5gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label215
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(247, 186)
        Me.Label215.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(26, 15)
        Me.Label215.TabIndex = 793
        Me.Label215.Text = "GP"
        'LB2gp
        Me.LB2gp.Location = New System.Drawing.Point(244, 225)
        Me.LB2gp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2gp.Name = "LB2gp"
        Me.LB2gp.Size = New System.Drawing.Size(29, 22)
        Me.LB2gp.TabIndex = 81
        Me.LB2gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB3gp
        Me.LB3gp.Location = New System.Drawing.Point(244, 250)
        Me.LB3gp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3gp.Name = "LB3gp"
        Me.LB3gp.Size = New System.Drawing.Size(29, 22)
        Me.LB3gp.TabIndex = 89
        Me.LB3gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB4gp
        Me.LB4gp.Location = New System.Drawing.Point(244, 274)
        Me.LB4gp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4gp.Name = "LB4gp"
        Me.LB4gp.Size = New System.Drawing.Size(29, 22)
        Me.LB4gp.TabIndex = 97
        Me.LB4gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB1gp
        Me.LB1gp.Location = New System.Drawing.Point(244, 201)
        Me.LB1gp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1gp.Name = "LB1gp"
        Me.LB1gp.Size = New System.Drawing.Size(29, 22)
        Me.LB1gp.TabIndex = 73
        Me.LB1gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB6gp
        Me.DB6gp.Location = New System.Drawing.Point(244, 159)
        Me.DB6gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6gp.Name = "DB6gp"
        Me.DB6gp.Size = New System.Drawing.Size(29, 22)
        Me.DB6gp.TabIndex = 61
        Me.DB6gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB5gp
        Me.DB5gp.Location = New System.Drawing.Point(244, 134)
        Me.DB5gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5gp.Name = "DB5gp"
        Me.DB5gp.Size = New System.Drawing.Size(29, 22)
        Me.DB5gp.TabIndex = 49
        Me.DB5gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label214
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(247, 20)
        Me.Label214.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(26, 15)
        Me.Label214.TabIndex = 786
        Me.Label214.Text = "GP"
        'DB2gp
        Me.DB2gp.Location = New System.Drawing.Point(244, 60)
        Me.DB2gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2gp.Name = "DB2gp"
        Me.DB2gp.Size = New System.Drawing.Size(29, 22)
        Me.DB2gp.TabIndex = 13
        Me.DB2gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB3gp
        Me.DB3gp.Location = New System.Drawing.Point(244, 85)
        Me.DB3gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3gp.Name = "DB3gp"
        Me.DB3gp.Size = New System.Drawing.Size(29, 22)
        Me.DB3gp.TabIndex = 25
        Me.DB3gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB4gp
        Me.DB4gp.Location = New System.Drawing.Point(244, 110)
        Me.DB4gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4gp.Name = "DB4gp"
        Me.DB4gp.Size = New System.Drawing.Size(29, 22)
        Me.DB4gp.TabIndex = 37
        Me.DB4gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB1gp
        Me.DB1gp.Location = New System.Drawing.Point(244, 36)
        Me.DB1gp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1gp.Name = "DB1gp"
        Me.DB1gp.Size = New System.Drawing.Size(29, 22)
        Me.DB1gp.TabIndex = 1
        Me.DB1gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB6TFLrating
        Me.DB6TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB6TFLrating.Location = New System.Drawing.Point(352, 159)
        Me.DB6TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB6TFLrating.Name = "DB6TFLrating"
        Me.DB6TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DB6TFLrating.TabIndex = 781
        Me.DB6TFLrating.Text = "70"
        Me.DB6TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB5TFLrating
        Me.DB5TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB5TFLrating.Location = New System.Drawing.Point(352, 134)
        Me.DB5TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB5TFLrating.Name = "DB5TFLrating"
        Me.DB5TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DB5TFLrating.TabIndex = 780
        Me.DB5TFLrating.Text = "70"
        Me.DB5TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB4TFLrating
        Me.DB4TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB4TFLrating.Location = New System.Drawing.Point(352, 110)
        Me.DB4TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB4TFLrating.Name = "DB4TFLrating"
        Me.DB4TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DB4TFLrating.TabIndex = 779
        Me.DB4TFLrating.Text = "70"
        Me.DB4TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB3TFLrating
        Me.DB3TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB3TFLrating.Location = New System.Drawing.Point(352, 85)
        Me.DB3TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB3TFLrating.Name = "DB3TFLrating"
        Me.DB3TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DB3TFLrating.TabIndex = 778
        Me.DB3TFLrating.Text = "70"
        Me.DB3TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB2TFLrating
        Me.DB2TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB2TFLrating.Location = New System.Drawing.Point(352, 60)
        Me.DB2TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB2TFLrating.Name = "DB2TFLrating"
        Me.DB2TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DB2TFLrating.TabIndex = 777
        Me.DB2TFLrating.Text = "70"
        Me.DB2TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB1TFLrating
        Me.DB1TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB1TFLrating.Location = New System.Drawing.Point(352, 36)
        Me.DB1TFLrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB1TFLrating.Name = "DB1TFLrating"
        Me.DB1TFLrating.Size = New System.Drawing.Size(34, 24)
        Me.DB1TFLrating.TabIndex = 776
        Me.DB1TFLrating.Text = "70"
        Me.DB1TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB6INTrating
        Me.DB6INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6INTrating.ForeColor = System.Drawing.Color.White
        Me.DB6INTrating.Location = New System.Drawing.Point(424, 159)
        Me.DB6INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB6INTrating.Name = "DB6INTrating"
        Me.DB6INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DB6INTrating.TabIndex = 775
        Me.DB6INTrating.Text = "70"
        Me.DB6INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB5INTrating
        Me.DB5INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5INTrating.ForeColor = System.Drawing.Color.White
        Me.DB5INTrating.Location = New System.Drawing.Point(424, 134)
        Me.DB5INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB5INTrating.Name = "DB5INTrating"
        Me.DB5INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DB5INTrating.TabIndex = 774
        Me.DB5INTrating.Text = "70"
        Me.DB5INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB4INTrating
        Me.DB4INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4INTrating.ForeColor = System.Drawing.Color.White
        Me.DB4INTrating.Location = New System.Drawing.Point(424, 110)
        Me.DB4INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB4INTrating.Name = "DB4INTrating"
        Me.DB4INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DB4INTrating.TabIndex = 773
        Me.DB4INTrating.Text = "70"
        Me.DB4INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB3INTrating
        Me.DB3INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3INTrating.ForeColor = System.Drawing.Color.White
        Me.DB3INTrating.Location = New System.Drawing.Point(424, 85)
        Me.DB3INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB3INTrating.Name = "DB3INTrating"
        Me.DB3INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DB3INTrating.TabIndex = 772
        Me.DB3INTrating.Text = "70"
        Me.DB3INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB2INTrating
        Me.DB2INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2INTrating.ForeColor = System.Drawing.Color.White
        Me.DB2INTrating.Location = New System.Drawing.Point(424, 60)
        Me.DB2INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB2INTrating.Name = "DB2INTrating"
        Me.DB2INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DB2INTrating.TabIndex = 771
        Me.DB2INTrating.Text = "70"
        Me.DB2INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB1INTrating
        Me.DB1INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1INTrating.ForeColor = System.Drawing.Color.White
        Me.DB1INTrating.Location = New System.Drawing.Point(424, 36)
        Me.DB1INTrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB1INTrating.Name = "DB1INTrating"
        Me.DB1INTrating.Size = New System.Drawing.Size(34, 24)
        Me.DB1INTrating.TabIndex = 770
        Me.DB1INTrating.Text = "70"
        Me.DB1INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB6SKrating
        Me.DB6SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6SKrating.ForeColor = System.Drawing.Color.White
        Me.DB6SKrating.Location = New System.Drawing.Point(496, 159)
        Me.DB6SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB6SKrating.Name = "DB6SKrating"
        Me.DB6SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DB6SKrating.TabIndex = 769
        Me.DB6SKrating.Text = "70"
        Me.DB6SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB5SKrating
        Me.DB5SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5SKrating.ForeColor = System.Drawing.Color.White
        Me.DB5SKrating.Location = New System.Drawing.Point(496, 134)
        Me.DB5SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB5SKrating.Name = "DB5SKrating"
        Me.DB5SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DB5SKrating.TabIndex = 768
        Me.DB5SKrating.Text = "70"
        Me.DB5SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB4SKrating
        Me.DB4SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4SKrating.ForeColor = System.Drawing.Color.White
        Me.DB4SKrating.Location = New System.Drawing.Point(496, 110)
        Me.DB4SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB4SKrating.Name = "DB4SKrating"
        Me.DB4SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DB4SKrating.TabIndex = 767
        Me.DB4SKrating.Text = "70"
        Me.DB4SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB3SKrating
        Me.DB3SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3SKrating.ForeColor = System.Drawing.Color.White
        Me.DB3SKrating.Location = New System.Drawing.Point(496, 85)
        Me.DB3SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB3SKrating.Name = "DB3SKrating"
        Me.DB3SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DB3SKrating.TabIndex = 766
        Me.DB3SKrating.Text = "70"
        Me.DB3SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB2SKrating
        Me.DB2SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2SKrating.ForeColor = System.Drawing.Color.White
        Me.DB2SKrating.Location = New System.Drawing.Point(496, 60)
        Me.DB2SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB2SKrating.Name = "DB2SKrating"
        Me.DB2SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DB2SKrating.TabIndex = 765
        Me.DB2SKrating.Text = "70"
        Me.DB2SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB1SKrating
        Me.DB1SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1SKrating.ForeColor = System.Drawing.Color.White
        Me.DB1SKrating.Location = New System.Drawing.Point(496, 36)
        Me.DB1SKrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB1SKrating.Name = "DB1SKrating"
        Me.DB1SKrating.Size = New System.Drawing.Size(34, 24)
        Me.DB1SKrating.TabIndex = 764
        Me.DB1SKrating.Text = "70"
        Me.DB1SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB6KRrating
        Me.DB6KRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6KRrating.ForeColor = System.Drawing.Color.White
        Me.DB6KRrating.Location = New System.Drawing.Point(609, 159)
        Me.DB6KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB6KRrating.Name = "DB6KRrating"
        Me.DB6KRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB6KRrating.TabIndex = 763
        Me.DB6KRrating.Text = "70"
        Me.DB6KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB5KRrating
        Me.DB5KRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5KRrating.ForeColor = System.Drawing.Color.White
        Me.DB5KRrating.Location = New System.Drawing.Point(609, 134)
        Me.DB5KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB5KRrating.Name = "DB5KRrating"
        Me.DB5KRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB5KRrating.TabIndex = 762
        Me.DB5KRrating.Text = "70"
        Me.DB5KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB4KRrating
        Me.DB4KRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4KRrating.ForeColor = System.Drawing.Color.White
        Me.DB4KRrating.Location = New System.Drawing.Point(609, 110)
        Me.DB4KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB4KRrating.Name = "DB4KRrating"
        Me.DB4KRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB4KRrating.TabIndex = 761
        Me.DB4KRrating.Text = "70"
        Me.DB4KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB3KRrating
        Me.DB3KRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3KRrating.ForeColor = System.Drawing.Color.White
        Me.DB3KRrating.Location = New System.Drawing.Point(609, 85)
        Me.DB3KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB3KRrating.Name = "DB3KRrating"
        Me.DB3KRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB3KRrating.TabIndex = 760
        Me.DB3KRrating.Text = "70"
        Me.DB3KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB2KRrating
        Me.DB2KRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2KRrating.ForeColor = System.Drawing.Color.White
        Me.DB2KRrating.Location = New System.Drawing.Point(609, 60)
        Me.DB2KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB2KRrating.Name = "DB2KRrating"
        Me.DB2KRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB2KRrating.TabIndex = 759
        Me.DB2KRrating.Text = "70"
        Me.DB2KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB1KRrating
        Me.DB1KRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1KRrating.ForeColor = System.Drawing.Color.White
        Me.DB1KRrating.Location = New System.Drawing.Point(609, 36)
        Me.DB1KRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB1KRrating.Name = "DB1KRrating"
        Me.DB1KRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB1KRrating.TabIndex = 758
        Me.DB1KRrating.Text = "70"
        Me.DB1KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB6PRrating
        Me.DB6PRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6PRrating.ForeColor = System.Drawing.Color.White
        Me.DB6PRrating.Location = New System.Drawing.Point(723, 159)
        Me.DB6PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB6PRrating.Name = "DB6PRrating"
        Me.DB6PRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB6PRrating.TabIndex = 757
        Me.DB6PRrating.Text = "70"
        Me.DB6PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB5PRrating
        Me.DB5PRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5PRrating.ForeColor = System.Drawing.Color.White
        Me.DB5PRrating.Location = New System.Drawing.Point(723, 134)
        Me.DB5PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB5PRrating.Name = "DB5PRrating"
        Me.DB5PRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB5PRrating.TabIndex = 756
        Me.DB5PRrating.Text = "70"
        Me.DB5PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB4PRrating
        Me.DB4PRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4PRrating.ForeColor = System.Drawing.Color.White
        Me.DB4PRrating.Location = New System.Drawing.Point(723, 110)
        Me.DB4PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB4PRrating.Name = "DB4PRrating"
        Me.DB4PRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB4PRrating.TabIndex = 755
        Me.DB4PRrating.Text = "70"
        Me.DB4PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB3PRrating
        Me.DB3PRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3PRrating.ForeColor = System.Drawing.Color.White
        Me.DB3PRrating.Location = New System.Drawing.Point(723, 85)
        Me.DB3PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB3PRrating.Name = "DB3PRrating"
        Me.DB3PRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB3PRrating.TabIndex = 754
        Me.DB3PRrating.Text = "70"
        Me.DB3PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB2PRrating
        Me.DB2PRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2PRrating.ForeColor = System.Drawing.Color.White
        Me.DB2PRrating.Location = New System.Drawing.Point(723, 60)
        Me.DB2PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB2PRrating.Name = "DB2PRrating"
        Me.DB2PRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB2PRrating.TabIndex = 753
        Me.DB2PRrating.Text = "70"
        Me.DB2PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DB1PRrating
        Me.DB1PRrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1PRrating.ForeColor = System.Drawing.Color.White
        Me.DB1PRrating.Location = New System.Drawing.Point(723, 36)
        Me.DB1PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DB1PRrating.Name = "DB1PRrating"
        Me.DB1PRrating.Size = New System.Drawing.Size(34, 24)
        Me.DB1PRrating.TabIndex = 752
        Me.DB1PRrating.Text = "70"
        Me.DB1PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DL6exp
        Me.DL6exp.Location = New System.Drawing.Point(761, 489)
        Me.DL6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6exp.Name = "DL6exp"
        Me.DL6exp.Size = New System.Drawing.Size(25, 22)
        Me.DL6exp.TabIndex = 167
        Me.DL6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL4exp
        Me.DL4exp.Location = New System.Drawing.Point(761, 439)
        Me.DL4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4exp.Name = "DL4exp"
        Me.DL4exp.Size = New System.Drawing.Size(25, 22)
        Me.DL4exp.TabIndex = 151
        Me.DL4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL5exp
        Me.DL5exp.Location = New System.Drawing.Point(761, 464)
        Me.DL5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5exp.Name = "DL5exp"
        Me.DL5exp.Size = New System.Drawing.Size(25, 22)
        Me.DL5exp.TabIndex = 159
        Me.DL5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label100
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(753, 348)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(34, 15)
        Me.Label100.TabIndex = 705
        Me.Label100.Text = "EXP"
        'DL1exp
        Me.DL1exp.Location = New System.Drawing.Point(761, 366)
        Me.DL1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1exp.Name = "DL1exp"
        Me.DL1exp.Size = New System.Drawing.Size(25, 22)
        Me.DL1exp.TabIndex = 127
        Me.DL1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL2exp
        Me.DL2exp.Location = New System.Drawing.Point(761, 390)
        Me.DL2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2exp.Name = "DL2exp"
        Me.DL2exp.Size = New System.Drawing.Size(25, 22)
        Me.DL2exp.TabIndex = 135
        Me.DL2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL3exp
        Me.DL3exp.Location = New System.Drawing.Point(761, 415)
        Me.DL3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3exp.Name = "DL3exp"
        Me.DL3exp.Size = New System.Drawing.Size(25, 22)
        Me.DL3exp.TabIndex = 143
        Me.DL3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB6exp
        Me.LB6exp.Location = New System.Drawing.Point(761, 324)
        Me.LB6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6exp.Name = "LB6exp"
        Me.LB6exp.Size = New System.Drawing.Size(25, 22)
        Me.LB6exp.TabIndex = 119
        Me.LB6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB4exp
        Me.LB4exp.Location = New System.Drawing.Point(761, 274)
        Me.LB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4exp.Name = "LB4exp"
        Me.LB4exp.Size = New System.Drawing.Size(25, 22)
        Me.LB4exp.TabIndex = 103
        Me.LB4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB5exp
        Me.LB5exp.Location = New System.Drawing.Point(761, 299)
        Me.LB5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5exp.Name = "LB5exp"
        Me.LB5exp.Size = New System.Drawing.Size(25, 22)
        Me.LB5exp.TabIndex = 111
        Me.LB5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label99
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(753, 185)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(34, 15)
        Me.Label99.TabIndex = 698
        Me.Label99.Text = "EXP"
        'LB1exp
        Me.LB1exp.Location = New System.Drawing.Point(761, 201)
        Me.LB1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1exp.Name = "LB1exp"
        Me.LB1exp.Size = New System.Drawing.Size(25, 22)
        Me.LB1exp.TabIndex = 79
        Me.LB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB2exp
        Me.LB2exp.Location = New System.Drawing.Point(761, 225)
        Me.LB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2exp.Name = "LB2exp"
        Me.LB2exp.Size = New System.Drawing.Size(25, 22)
        Me.LB2exp.TabIndex = 87
        Me.LB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB3exp
        Me.LB3exp.Location = New System.Drawing.Point(761, 250)
        Me.LB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3exp.Name = "LB3exp"
        Me.LB3exp.Size = New System.Drawing.Size(25, 22)
        Me.LB3exp.TabIndex = 95
        Me.LB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB6exp
        Me.DB6exp.Location = New System.Drawing.Point(987, 159)
        Me.DB6exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6exp.Name = "DB6exp"
        Me.DB6exp.Size = New System.Drawing.Size(25, 22)
        Me.DB6exp.TabIndex = 71
        Me.DB6exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB4exp
        Me.DB4exp.Location = New System.Drawing.Point(987, 110)
        Me.DB4exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4exp.Name = "DB4exp"
        Me.DB4exp.Size = New System.Drawing.Size(25, 22)
        Me.DB4exp.TabIndex = 47
        Me.DB4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB5exp
        Me.DB5exp.Location = New System.Drawing.Point(987, 134)
        Me.DB5exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5exp.Name = "DB5exp"
        Me.DB5exp.Size = New System.Drawing.Size(25, 22)
        Me.DB5exp.TabIndex = 59
        Me.DB5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(983, 20)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(34, 15)
        Me.Label97.TabIndex = 691
        Me.Label97.Text = "EXP"
        'DB1exp
        Me.DB1exp.Location = New System.Drawing.Point(987, 36)
        Me.DB1exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1exp.Name = "DB1exp"
        Me.DB1exp.Size = New System.Drawing.Size(25, 22)
        Me.DB1exp.TabIndex = 11
        Me.DB1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB2exp
        Me.DB2exp.Location = New System.Drawing.Point(987, 60)
        Me.DB2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2exp.Name = "DB2exp"
        Me.DB2exp.Size = New System.Drawing.Size(25, 22)
        Me.DB2exp.TabIndex = 23
        Me.DB2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DB3exp
        Me.DB3exp.Location = New System.Drawing.Point(987, 85)
        Me.DB3exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3exp.Name = "DB3exp"
        Me.DB3exp.Size = New System.Drawing.Size(25, 22)
        Me.DB3exp.TabIndex = 35
        Me.DB3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB6notes
        Me.LB6notes.Location = New System.Drawing.Point(537, 324)
        Me.LB6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6notes.Name = "LB6notes"
        Me.LB6notes.Size = New System.Drawing.Size(220, 22)
        Me.LB6notes.TabIndex = 118
        'LB6sk
        Me.LB6sk.Location = New System.Drawing.Point(465, 324)
        Me.LB6sk.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6sk.Name = "LB6sk"
        Me.LB6sk.Size = New System.Drawing.Size(29, 22)
        Me.LB6sk.TabIndex = 117
        Me.LB6sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB6int
        Me.LB6int.Location = New System.Drawing.Point(393, 324)
        Me.LB6int.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6int.Name = "LB6int"
        Me.LB6int.Size = New System.Drawing.Size(29, 22)
        Me.LB6int.TabIndex = 116
        Me.LB6int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB6tfl
        Me.LB6tfl.Location = New System.Drawing.Point(321, 324)
        Me.LB6tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6tfl.Name = "LB6tfl"
        Me.LB6tfl.Size = New System.Drawing.Size(29, 22)
        Me.LB6tfl.TabIndex = 115
        Me.LB6tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB6name
        Me.LB6name.Location = New System.Drawing.Point(33, 324)
        Me.LB6name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6name.Name = "LB6name"
        Me.LB6name.Size = New System.Drawing.Size(205, 22)
        Me.LB6name.TabIndex = 112
        'LB6tkl
        Me.LB6tkl.Location = New System.Drawing.Point(279, 324)
        Me.LB6tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB6tkl.Name = "LB6tkl"
        Me.LB6tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB6tkl.TabIndex = 114
        Me.LB6tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB5notes
        Me.LB5notes.Location = New System.Drawing.Point(537, 299)
        Me.LB5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5notes.Name = "LB5notes"
        Me.LB5notes.Size = New System.Drawing.Size(220, 22)
        Me.LB5notes.TabIndex = 110
        'LB5sk
        Me.LB5sk.Location = New System.Drawing.Point(465, 299)
        Me.LB5sk.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5sk.Name = "LB5sk"
        Me.LB5sk.Size = New System.Drawing.Size(29, 22)
        Me.LB5sk.TabIndex = 109
        Me.LB5sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB5int
        Me.LB5int.Location = New System.Drawing.Point(393, 299)
        Me.LB5int.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5int.Name = "LB5int"
        Me.LB5int.Size = New System.Drawing.Size(29, 22)
        Me.LB5int.TabIndex = 108
        Me.LB5int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB5tfl
        Me.LB5tfl.Location = New System.Drawing.Point(321, 299)
        Me.LB5tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5tfl.Name = "LB5tfl"
        Me.LB5tfl.Size = New System.Drawing.Size(29, 22)
        Me.LB5tfl.TabIndex = 107
        Me.LB5tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LB5name
        Me.LB5name.Location = New System.Drawing.Point(33, 299)
        Me.LB5name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5name.Name = "LB5name"
        Me.LB5name.Size = New System.Drawing.Size(205, 22)
        Me.LB5name.TabIndex = 104
        'LB5tkl
        Me.LB5tkl.Location = New System.Drawing.Point(279, 299)
        Me.LB5tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB5tkl.Name = "LB5tkl"
        Me.LB5tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB5tkl.TabIndex = 106
        Me.LB5tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL6notes
        Me.DL6notes.Location = New System.Drawing.Point(537, 489)
        Me.DL6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6notes.Name = "DL6notes"
        Me.DL6notes.Size = New System.Drawing.Size(220, 22)
        Me.DL6notes.TabIndex = 166
        'DL5notes
        Me.DL5notes.Location = New System.Drawing.Point(537, 464)
        Me.DL5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5notes.Name = "DL5notes"
        Me.DL5notes.Size = New System.Drawing.Size(220, 22)
        Me.DL5notes.TabIndex = 158
        'DL5sk
        Me.DL5sk.Location = New System.Drawing.Point(465, 464)
        Me.DL5sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5sk.Name = "DL5sk"
        Me.DL5sk.Size = New System.Drawing.Size(29, 22)
        Me.DL5sk.TabIndex = 157
        Me.DL5sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL6sk
        Me.DL6sk.Location = New System.Drawing.Point(465, 489)
        Me.DL6sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6sk.Name = "DL6sk"
        Me.DL6sk.Size = New System.Drawing.Size(29, 22)
        Me.DL6sk.TabIndex = 165
        Me.DL6sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL5int
        Me.DL5int.Location = New System.Drawing.Point(393, 464)
        Me.DL5int.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5int.Name = "DL5int"
        Me.DL5int.Size = New System.Drawing.Size(29, 22)
        Me.DL5int.TabIndex = 156
        Me.DL5int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL6int
        Me.DL6int.Location = New System.Drawing.Point(393, 489)
        Me.DL6int.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6int.Name = "DL6int"
        Me.DL6int.Size = New System.Drawing.Size(29, 22)
        Me.DL6int.TabIndex = 164
        Me.DL6int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL5tfl
        Me.DL5tfl.Location = New System.Drawing.Point(321, 464)
        Me.DL5tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5tfl.Name = "DL5tfl"
        Me.DL5tfl.Size = New System.Drawing.Size(29, 22)
        Me.DL5tfl.TabIndex = 155
        Me.DL5tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL6tfl
        Me.DL6tfl.Location = New System.Drawing.Point(321, 489)
        Me.DL6tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6tfl.Name = "DL6tfl"
        Me.DL6tfl.Size = New System.Drawing.Size(29, 22)
        Me.DL6tfl.TabIndex = 163
        Me.DL6tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL5name
        Me.DL5name.Location = New System.Drawing.Point(33, 464)
        Me.DL5name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5name.Name = "DL5name"
        Me.DL5name.Size = New System.Drawing.Size(205, 22)
        Me.DL5name.TabIndex = 152
        'DL5tkl
        Me.DL5tkl.Location = New System.Drawing.Point(279, 464)
        Me.DL5tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL5tkl.Name = "DL5tkl"
        Me.DL5tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL5tkl.TabIndex = 154
        Me.DL5tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DL6name
        Me.DL6name.Location = New System.Drawing.Point(33, 489)
        Me.DL6name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6name.Name = "DL6name"
    End Sub
End Class
