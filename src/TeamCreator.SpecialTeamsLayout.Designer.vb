Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents LB3tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB2tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB1tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB4tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB3tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB2tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB1tkl As System.Windows.Forms.TextBox
    Friend WithEvents teamcolors As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents editornote As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Attendance As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents PenPG As System.Windows.Forms.ComboBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents namebackchange As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents namebackG As System.Windows.Forms.TextBox
    Friend WithEvents namebackB As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SortMachine As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorDialog3 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog4 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog5 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog6 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog8 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog9 As System.Windows.Forms.ColorDialog
    Friend WithEvents framework As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.TabPage6.Controls.Add(Me.Button8)
        Me.TabPage6.Controls.Add(Me.DPR)
        Me.TabPage6.Controls.Add(Me.DRR)
        Me.TabPage6.Controls.Add(Me.KOSstarter1)
        Me.TabPage6.Controls.Add(Me.KRstarter1)
        Me.TabPage6.Controls.Add(Me.KRstarter2)
        Me.TabPage6.Controls.Add(Me.Label190)
        Me.TabPage6.Controls.Add(Me.Label191)
        Me.TabPage6.Controls.Add(Me.Label192)
        Me.TabPage6.Controls.Add(Me.Label196)
        Me.TabPage6.Controls.Add(Me.Label197)
        Me.TabPage6.Controls.Add(Me.Label198)
        Me.TabPage6.Controls.Add(Me.Label199)
        Me.TabPage6.Controls.Add(Me.Label204)
        Me.TabPage6.Controls.Add(Me.Label205)
        Me.TabPage6.Controls.Add(Me.Label206)
        Me.TabPage6.Controls.Add(Me.Label207)
        Me.TabPage6.Controls.Add(Me.Label212)
        Me.TabPage6.Controls.Add(Me.OPR)
        Me.TabPage6.Controls.Add(Me.ORR)
        Me.TabPage6.Controls.Add(Me.PRstarter1)
        Me.TabPage6.Controls.Add(Me.PRstarter2)
        Me.TabPage6.Controls.Add(Me.Pstarter1)
        Me.TabPage6.Controls.Add(Me.baseDstarters)
        Me.TabPage6.Controls.Add(Me.editNAME1)
        Me.TabPage6.Controls.Add(Me.editNAME2)
        Me.TabPage6.Controls.Add(Me.editNAME3)
        Me.TabPage6.Controls.Add(Me.editNAME4)
        Me.TabPage6.Controls.Add(Me.editNAME5)
        Me.TabPage6.Controls.Add(Me.editPOS1)
        Me.TabPage6.Controls.Add(Me.editPOS2)
        Me.TabPage6.Controls.Add(Me.editPOS3)
        Me.TabPage6.Controls.Add(Me.editPOS4)
        Me.TabPage6.Controls.Add(Me.editPOS5)
        Me.TabPage6.Controls.Add(Me.SortMachine)
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(237, 52)
        Me.Label93.Name = "Label93"
        Me.Label93.Text = "P"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(280, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "YDS"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(333, 52)
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "RAT"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(384, 52)
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "SH M / A"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(455, 52)
        Me.Label111.Name = "Label111"
        Me.Label111.Text = "RAT"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(494, 52)
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "MID M / A"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(565, 52)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "RAT"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(604, 52)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "LG M / A"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(675, 52)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "RAT"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(731, 52)
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "LONG"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(768, 52)
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "TB"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(804, 52)
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "Notes for Mouseover"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(1007, 52)
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "EXP"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(29, 215)
        Me.Label115.Name = "Label115"
        Me.Label115.Text = "Kick and punt returners should only be listed here if they are not found in the offense/defense sections."
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(29, 235)
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "Kick and punt returners who qualify as RBs / WRs / DBs should have their stats listed there."
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(237, 263)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "KR"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(264, 263)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "YDS"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(312, 263)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "RAT"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(352, 263)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "PR"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(381, 263)
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "YDS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(444, 263)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "RAT"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(484, 263)
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "Notes for Mouseover"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(690, 263)
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "EXP"
        '
        'K1midmade
        '
        Me.K1midmade.Location = New System.Drawing.Point(494, 68)
        Me.K1midmade.Name = "K1midmade"
        Me.K1midmade.Size = New System.Drawing.Size(31, 22)
        Me.K1midmade.TabIndex = 5
        Me.K1midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1midatt
        '
        Me.K1midatt.Location = New System.Drawing.Point(530, 68)
        Me.K1midatt.Name = "K1midatt"
        Me.K1midatt.Size = New System.Drawing.Size(31, 22)
        Me.K1midatt.TabIndex = 6
        Me.K1midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1lgmade
        '
        Me.K1lgmade.Location = New System.Drawing.Point(604, 68)
        Me.K1lgmade.Name = "K1lgmade"
        Me.K1lgmade.Size = New System.Drawing.Size(31, 22)
        Me.K1lgmade.TabIndex = 7
        Me.K1lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1lgatt
        '
        Me.K1lgatt.Location = New System.Drawing.Point(640, 68)
        Me.K1lgatt.Name = "K1lgatt"
        Me.K1lgatt.Size = New System.Drawing.Size(31, 22)
        Me.K1lgatt.TabIndex = 8
        Me.K1lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1tb
        '
        Me.K1tb.Location = New System.Drawing.Point(768, 68)
        Me.K1tb.Name = "K1tb"
        Me.K1tb.Size = New System.Drawing.Size(31, 22)
        Me.K1tb.TabIndex = 10
        Me.K1tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1notes
        '
        Me.K1notes.Location = New System.Drawing.Point(804, 68)
        Me.K1notes.Name = "K1notes"
        Me.K1notes.Size = New System.Drawing.Size(199, 22)
        Me.K1notes.TabIndex = 11
        '
        'K1exp
        '
        Me.K1exp.Location = New System.Drawing.Point(1007, 68)
        Me.K1exp.Name = "K1exp"
        Me.K1exp.Size = New System.Drawing.Size(25, 22)
        Me.K1exp.TabIndex = 12
        Me.K1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1Prating
        '
        Me.K1Prating.BackColor = System.Drawing.Color.Crimson
        Me.K1Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1Prating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1Prating.ForeColor = System.Drawing.Color.White
        Me.K1Prating.Location = New System.Drawing.Point(333, 67)
        Me.K1Prating.Name = "K1Prating"
        Me.K1Prating.Size = New System.Drawing.Size(34, 24)
        Me.K1Prating.Text = "70"
        Me.K1Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K1shortrating
        '
        Me.K1shortrating.BackColor = System.Drawing.Color.Crimson
        Me.K1shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1shortrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1shortrating.ForeColor = System.Drawing.Color.White
        Me.K1shortrating.Location = New System.Drawing.Point(455, 67)
        Me.K1shortrating.Name = "K1shortrating"
        Me.K1shortrating.Size = New System.Drawing.Size(34, 24)
        Me.K1shortrating.Text = "70"
        Me.K1shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K1midrating
        '
        Me.K1midrating.BackColor = System.Drawing.Color.Crimson
        Me.K1midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1midrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1midrating.ForeColor = System.Drawing.Color.White
        Me.K1midrating.Location = New System.Drawing.Point(565, 67)
        Me.K1midrating.Name = "K1midrating"
        Me.K1midrating.Size = New System.Drawing.Size(34, 24)
        Me.K1midrating.Text = "70"
        Me.K1midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K1longrating
        '
        Me.K1longrating.BackColor = System.Drawing.Color.Crimson
        Me.K1longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1longrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1longrating.ForeColor = System.Drawing.Color.White
        Me.K1longrating.Location = New System.Drawing.Point(675, 67)
        Me.K1longrating.Name = "K1longrating"
        Me.K1longrating.Size = New System.Drawing.Size(34, 24)
        Me.K1longrating.Text = "70"
        Me.K1longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K2name
        '
        Me.K2name.Location = New System.Drawing.Point(31, 95)
        Me.K2name.Name = "K2name"
        Me.K2name.Size = New System.Drawing.Size(199, 22)
        Me.K2name.TabIndex = 13
        '
        'K2p
        '
        Me.K2p.Location = New System.Drawing.Point(237, 95)
        Me.K2p.Name = "K2p"
        Me.K2p.Size = New System.Drawing.Size(36, 22)
        Me.K2p.TabIndex = 14
        Me.K2p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2pyds
        '
        Me.K2pyds.Location = New System.Drawing.Point(280, 95)
        Me.K2pyds.Name = "K2pyds"
        Me.K2pyds.Size = New System.Drawing.Size(49, 22)
        Me.K2pyds.TabIndex = 15
        Me.K2pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2shmade
        '
        Me.K2shmade.Location = New System.Drawing.Point(384, 95)
        Me.K2shmade.Name = "K2shmade"
        Me.K2shmade.Size = New System.Drawing.Size(31, 22)
        Me.K2shmade.TabIndex = 16
        Me.K2shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2shatt
        '
        Me.K2shatt.Location = New System.Drawing.Point(420, 95)
        Me.K2shatt.Name = "K2shatt"
        Me.K2shatt.Size = New System.Drawing.Size(31, 22)
        Me.K2shatt.TabIndex = 17
        Me.K2shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2midmade
        '
        Me.K2midmade.Location = New System.Drawing.Point(494, 95)
        Me.K2midmade.Name = "K2midmade"
        Me.K2midmade.Size = New System.Drawing.Size(31, 22)
        Me.K2midmade.TabIndex = 18
        Me.K2midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2midatt
        '
        Me.K2midatt.Location = New System.Drawing.Point(530, 95)
        Me.K2midatt.Name = "K2midatt"
        Me.K2midatt.Size = New System.Drawing.Size(31, 22)
        Me.K2midatt.TabIndex = 19
        Me.K2midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2lgmade
        '
        Me.K2lgmade.Location = New System.Drawing.Point(604, 95)
        Me.K2lgmade.Name = "K2lgmade"
        Me.K2lgmade.Size = New System.Drawing.Size(31, 22)
        Me.K2lgmade.TabIndex = 20
        Me.K2lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2lgatt
        '
        Me.K2lgatt.Location = New System.Drawing.Point(640, 95)
        Me.K2lgatt.Name = "K2lgatt"
        Me.K2lgatt.Size = New System.Drawing.Size(31, 22)
        Me.K2lgatt.TabIndex = 21
        Me.K2lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2lg
        '
        Me.K2lg.Location = New System.Drawing.Point(731, 95)
        Me.K2lg.Name = "K2lg"
        Me.K2lg.Size = New System.Drawing.Size(31, 22)
        Me.K2lg.TabIndex = 22
        Me.K2lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2tb
        '
        Me.K2tb.Location = New System.Drawing.Point(768, 95)
        Me.K2tb.Name = "K2tb"
        Me.K2tb.Size = New System.Drawing.Size(31, 22)
        Me.K2tb.TabIndex = 23
        Me.K2tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2notes
        '
        Me.K2notes.Location = New System.Drawing.Point(804, 95)
        Me.K2notes.Name = "K2notes"
        Me.K2notes.Size = New System.Drawing.Size(199, 22)
        Me.K2notes.TabIndex = 24
        '
        'K2exp
        '
        Me.K2exp.Location = New System.Drawing.Point(1007, 95)
        Me.K2exp.Name = "K2exp"
        Me.K2exp.Size = New System.Drawing.Size(25, 22)
        Me.K2exp.TabIndex = 25
        Me.K2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K2Prating
        '
        Me.K2Prating.BackColor = System.Drawing.Color.Crimson
        Me.K2Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2Prating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K2Prating.ForeColor = System.Drawing.Color.White
        Me.K2Prating.Location = New System.Drawing.Point(333, 94)
        Me.K2Prating.Name = "K2Prating"
        Me.K2Prating.Size = New System.Drawing.Size(34, 24)
        Me.K2Prating.Text = "70"
        Me.K2Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K2shortrating
        '
        Me.K2shortrating.BackColor = System.Drawing.Color.Crimson
        Me.K2shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2shortrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K2shortrating.ForeColor = System.Drawing.Color.White
        Me.K2shortrating.Location = New System.Drawing.Point(455, 94)
        Me.K2shortrating.Name = "K2shortrating"
        Me.K2shortrating.Size = New System.Drawing.Size(34, 24)
        Me.K2shortrating.Text = "70"
        Me.K2shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K2midrating
        '
        Me.K2midrating.BackColor = System.Drawing.Color.Crimson
        Me.K2midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2midrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K2midrating.ForeColor = System.Drawing.Color.White
        Me.K2midrating.Location = New System.Drawing.Point(565, 94)
        Me.K2midrating.Name = "K2midrating"
        Me.K2midrating.Size = New System.Drawing.Size(34, 24)
        Me.K2midrating.Text = "70"
        Me.K2midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K2longrating
        '
        Me.K2longrating.BackColor = System.Drawing.Color.Crimson
        Me.K2longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2longrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K2longrating.ForeColor = System.Drawing.Color.White
        Me.K2longrating.Location = New System.Drawing.Point(675, 94)
        Me.K2longrating.Name = "K2longrating"
        Me.K2longrating.Size = New System.Drawing.Size(34, 24)
        Me.K2longrating.Text = "70"
        Me.K2longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K3name
        '
        Me.K3name.Location = New System.Drawing.Point(31, 122)
        Me.K3name.Name = "K3name"
        Me.K3name.Size = New System.Drawing.Size(199, 22)
        Me.K3name.TabIndex = 26
        '
        'K3p
        '
        Me.K3p.Location = New System.Drawing.Point(237, 122)
        Me.K3p.Name = "K3p"
        Me.K3p.Size = New System.Drawing.Size(36, 22)
        Me.K3p.TabIndex = 27
        Me.K3p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3pyds
        '
        Me.K3pyds.Location = New System.Drawing.Point(280, 122)
        Me.K3pyds.Name = "K3pyds"
        Me.K3pyds.Size = New System.Drawing.Size(49, 22)
        Me.K3pyds.TabIndex = 28
        Me.K3pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3shmade
        '
        Me.K3shmade.Location = New System.Drawing.Point(384, 122)
        Me.K3shmade.Name = "K3shmade"
        Me.K3shmade.Size = New System.Drawing.Size(31, 22)
        Me.K3shmade.TabIndex = 29
        Me.K3shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3shatt
        '
        Me.K3shatt.Location = New System.Drawing.Point(420, 122)
        Me.K3shatt.Name = "K3shatt"
        Me.K3shatt.Size = New System.Drawing.Size(31, 22)
        Me.K3shatt.TabIndex = 30
        Me.K3shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3midmade
        '
        Me.K3midmade.Location = New System.Drawing.Point(494, 122)
        Me.K3midmade.Name = "K3midmade"
        Me.K3midmade.Size = New System.Drawing.Size(31, 22)
        Me.K3midmade.TabIndex = 31
        Me.K3midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3midatt
        '
        Me.K3midatt.Location = New System.Drawing.Point(530, 122)
        Me.K3midatt.Name = "K3midatt"
        Me.K3midatt.Size = New System.Drawing.Size(31, 22)
        Me.K3midatt.TabIndex = 32
        Me.K3midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3lgmade
        '
        Me.K3lgmade.Location = New System.Drawing.Point(604, 122)
        Me.K3lgmade.Name = "K3lgmade"
        Me.K3lgmade.Size = New System.Drawing.Size(31, 22)
        Me.K3lgmade.TabIndex = 33
        Me.K3lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3lgatt
        '
        Me.K3lgatt.Location = New System.Drawing.Point(640, 122)
        Me.K3lgatt.Name = "K3lgatt"
        Me.K3lgatt.Size = New System.Drawing.Size(31, 22)
        Me.K3lgatt.TabIndex = 34
        Me.K3lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3lg
        '
        Me.K3lg.Location = New System.Drawing.Point(731, 122)
        Me.K3lg.Name = "K3lg"
        Me.K3lg.Size = New System.Drawing.Size(31, 22)
        Me.K3lg.TabIndex = 35
        Me.K3lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3tb
        '
        Me.K3tb.Location = New System.Drawing.Point(768, 122)
        Me.K3tb.Name = "K3tb"
        Me.K3tb.Size = New System.Drawing.Size(31, 22)
        Me.K3tb.TabIndex = 36
        Me.K3tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3notes
        '
        Me.K3notes.Location = New System.Drawing.Point(804, 122)
        Me.K3notes.Name = "K3notes"
        Me.K3notes.Size = New System.Drawing.Size(199, 22)
        Me.K3notes.TabIndex = 37
        '
        'K3exp
        '
        Me.K3exp.Location = New System.Drawing.Point(1007, 122)
        Me.K3exp.Name = "K3exp"
        Me.K3exp.Size = New System.Drawing.Size(25, 22)
        Me.K3exp.TabIndex = 38
        Me.K3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K3Prating
        '
        Me.K3Prating.BackColor = System.Drawing.Color.Crimson
        Me.K3Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3Prating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K3Prating.ForeColor = System.Drawing.Color.White
        Me.K3Prating.Location = New System.Drawing.Point(333, 121)
        Me.K3Prating.Name = "K3Prating"
        Me.K3Prating.Size = New System.Drawing.Size(34, 24)
        Me.K3Prating.Text = "70"
        Me.K3Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K3shortrating
        '
        Me.K3shortrating.BackColor = System.Drawing.Color.Crimson
        Me.K3shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3shortrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K3shortrating.ForeColor = System.Drawing.Color.White
        Me.K3shortrating.Location = New System.Drawing.Point(455, 121)
        Me.K3shortrating.Name = "K3shortrating"
        Me.K3shortrating.Size = New System.Drawing.Size(34, 24)
        Me.K3shortrating.Text = "70"
        Me.K3shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K3midrating
        '
        Me.K3midrating.BackColor = System.Drawing.Color.Crimson
        Me.K3midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3midrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K3midrating.ForeColor = System.Drawing.Color.White
        Me.K3midrating.Location = New System.Drawing.Point(565, 121)
        Me.K3midrating.Name = "K3midrating"
        Me.K3midrating.Size = New System.Drawing.Size(34, 24)
        Me.K3midrating.Text = "70"
        Me.K3midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K3longrating
        '
        Me.K3longrating.BackColor = System.Drawing.Color.Crimson
        Me.K3longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3longrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K3longrating.ForeColor = System.Drawing.Color.White
        Me.K3longrating.Location = New System.Drawing.Point(675, 121)
        Me.K3longrating.Name = "K3longrating"
        Me.K3longrating.Size = New System.Drawing.Size(34, 24)
        Me.K3longrating.Text = "70"
        Me.K3longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K4name
        '
        Me.K4name.Location = New System.Drawing.Point(31, 149)
        Me.K4name.Name = "K4name"
        Me.K4name.Size = New System.Drawing.Size(199, 22)
        Me.K4name.TabIndex = 39
        '
        'K4p
        '
        Me.K4p.Location = New System.Drawing.Point(237, 149)
        Me.K4p.Name = "K4p"
        Me.K4p.Size = New System.Drawing.Size(36, 22)
        Me.K4p.TabIndex = 40
        Me.K4p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4pyds
        '
        Me.K4pyds.Location = New System.Drawing.Point(280, 149)
        Me.K4pyds.Name = "K4pyds"
        Me.K4pyds.Size = New System.Drawing.Size(49, 22)
        Me.K4pyds.TabIndex = 41
        Me.K4pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4shmade
        '
        Me.K4shmade.Location = New System.Drawing.Point(384, 149)
        Me.K4shmade.Name = "K4shmade"
        Me.K4shmade.Size = New System.Drawing.Size(31, 22)
        Me.K4shmade.TabIndex = 42
        Me.K4shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4shatt
        '
        Me.K4shatt.Location = New System.Drawing.Point(420, 149)
        Me.K4shatt.Name = "K4shatt"
        Me.K4shatt.Size = New System.Drawing.Size(31, 22)
        Me.K4shatt.TabIndex = 43
        Me.K4shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4midmade
        '
        Me.K4midmade.Location = New System.Drawing.Point(494, 149)
        Me.K4midmade.Name = "K4midmade"
        Me.K4midmade.Size = New System.Drawing.Size(31, 22)
        Me.K4midmade.TabIndex = 44
        Me.K4midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4midatt
        '
        Me.K4midatt.Location = New System.Drawing.Point(530, 149)
        Me.K4midatt.Name = "K4midatt"
        Me.K4midatt.Size = New System.Drawing.Size(31, 22)
        Me.K4midatt.TabIndex = 45
        Me.K4midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4lgmade
        '
        Me.K4lgmade.Location = New System.Drawing.Point(604, 149)
        Me.K4lgmade.Name = "K4lgmade"
        Me.K4lgmade.Size = New System.Drawing.Size(31, 22)
        Me.K4lgmade.TabIndex = 46
        Me.K4lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4lgatt
        '
        Me.K4lgatt.Location = New System.Drawing.Point(640, 149)
        Me.K4lgatt.Name = "K4lgatt"
        Me.K4lgatt.Size = New System.Drawing.Size(31, 22)
        Me.K4lgatt.TabIndex = 47
        Me.K4lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4lg
        '
        Me.K4lg.Location = New System.Drawing.Point(731, 149)
        Me.K4lg.Name = "K4lg"
        Me.K4lg.Size = New System.Drawing.Size(31, 22)
        Me.K4lg.TabIndex = 48
        Me.K4lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4tb
        '
        Me.K4tb.Location = New System.Drawing.Point(768, 149)
        Me.K4tb.Name = "K4tb"
        Me.K4tb.Size = New System.Drawing.Size(31, 22)
        Me.K4tb.TabIndex = 49
        Me.K4tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4notes
        '
        Me.K4notes.Location = New System.Drawing.Point(804, 149)
        Me.K4notes.Name = "K4notes"
        Me.K4notes.Size = New System.Drawing.Size(199, 22)
        Me.K4notes.TabIndex = 50
        '
        'K4exp
        '
        Me.K4exp.Location = New System.Drawing.Point(1007, 149)
        Me.K4exp.Name = "K4exp"
        Me.K4exp.Size = New System.Drawing.Size(25, 22)
        Me.K4exp.TabIndex = 51
        Me.K4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K4Prating
        '
        Me.K4Prating.BackColor = System.Drawing.Color.Crimson
        Me.K4Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4Prating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K4Prating.ForeColor = System.Drawing.Color.White
        Me.K4Prating.Location = New System.Drawing.Point(333, 148)
        Me.K4Prating.Name = "K4Prating"
        Me.K4Prating.Size = New System.Drawing.Size(34, 24)
        Me.K4Prating.Text = "70"
        Me.K4Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K4shortrating
        '
        Me.K4shortrating.BackColor = System.Drawing.Color.Crimson
        Me.K4shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4shortrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K4shortrating.ForeColor = System.Drawing.Color.White
        Me.K4shortrating.Location = New System.Drawing.Point(455, 148)
        Me.K4shortrating.Name = "K4shortrating"
        Me.K4shortrating.Size = New System.Drawing.Size(34, 24)
        Me.K4shortrating.Text = "70"
        Me.K4shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K4midrating
        '
        Me.K4midrating.BackColor = System.Drawing.Color.Crimson
        Me.K4midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4midrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K4midrating.ForeColor = System.Drawing.Color.White
        Me.K4midrating.Location = New System.Drawing.Point(565, 148)
        Me.K4midrating.Name = "K4midrating"
        Me.K4midrating.Size = New System.Drawing.Size(34, 24)
        Me.K4midrating.Text = "70"
        Me.K4midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K4longrating
        '
        Me.K4longrating.BackColor = System.Drawing.Color.Crimson
        Me.K4longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4longrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K4longrating.ForeColor = System.Drawing.Color.White
        Me.K4longrating.Location = New System.Drawing.Point(675, 148)
        Me.K4longrating.Name = "K4longrating"
        Me.K4longrating.Size = New System.Drawing.Size(34, 24)
        Me.K4longrating.Text = "70"
        Me.K4longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K5name
        '
        Me.K5name.Location = New System.Drawing.Point(31, 176)
        Me.K5name.Name = "K5name"
        Me.K5name.Size = New System.Drawing.Size(199, 22)
        Me.K5name.TabIndex = 52
        '
        'K5p
        '
        Me.K5p.Location = New System.Drawing.Point(237, 176)
        Me.K5p.Name = "K5p"
        Me.K5p.Size = New System.Drawing.Size(36, 22)
        Me.K5p.TabIndex = 53
        Me.K5p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5pyds
        '
        Me.K5pyds.Location = New System.Drawing.Point(280, 176)
        Me.K5pyds.Name = "K5pyds"
        Me.K5pyds.Size = New System.Drawing.Size(49, 22)
        Me.K5pyds.TabIndex = 54
        Me.K5pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5shmade
        '
        Me.K5shmade.Location = New System.Drawing.Point(384, 176)
        Me.K5shmade.Name = "K5shmade"
        Me.K5shmade.Size = New System.Drawing.Size(31, 22)
        Me.K5shmade.TabIndex = 55
        Me.K5shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5shatt
        '
        Me.K5shatt.Location = New System.Drawing.Point(420, 176)
        Me.K5shatt.Name = "K5shatt"
        Me.K5shatt.Size = New System.Drawing.Size(31, 22)
        Me.K5shatt.TabIndex = 56
        Me.K5shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5midmade
        '
        Me.K5midmade.Location = New System.Drawing.Point(494, 176)
        Me.K5midmade.Name = "K5midmade"
        Me.K5midmade.Size = New System.Drawing.Size(31, 22)
        Me.K5midmade.TabIndex = 57
        Me.K5midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5midatt
        '
        Me.K5midatt.Location = New System.Drawing.Point(530, 176)
        Me.K5midatt.Name = "K5midatt"
        Me.K5midatt.Size = New System.Drawing.Size(31, 22)
        Me.K5midatt.TabIndex = 58
        Me.K5midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5lgmade
        '
        Me.K5lgmade.Location = New System.Drawing.Point(604, 176)
        Me.K5lgmade.Name = "K5lgmade"
        Me.K5lgmade.Size = New System.Drawing.Size(31, 22)
        Me.K5lgmade.TabIndex = 59
        Me.K5lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5lgatt
        '
        Me.K5lgatt.Location = New System.Drawing.Point(640, 176)
        Me.K5lgatt.Name = "K5lgatt"
        Me.K5lgatt.Size = New System.Drawing.Size(31, 22)
        Me.K5lgatt.TabIndex = 60
        Me.K5lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5lg
        '
        Me.K5lg.Location = New System.Drawing.Point(731, 176)
        Me.K5lg.Name = "K5lg"
        Me.K5lg.Size = New System.Drawing.Size(31, 22)
        Me.K5lg.TabIndex = 61
        Me.K5lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5tb
        '
        Me.K5tb.Location = New System.Drawing.Point(768, 176)
        Me.K5tb.Name = "K5tb"
        Me.K5tb.Size = New System.Drawing.Size(31, 22)
        Me.K5tb.TabIndex = 62
        Me.K5tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5notes
        '
        Me.K5notes.Location = New System.Drawing.Point(804, 176)
        Me.K5notes.Name = "K5notes"
        Me.K5notes.Size = New System.Drawing.Size(199, 22)
        Me.K5notes.TabIndex = 63
        '
        'K5exp
        '
        Me.K5exp.Location = New System.Drawing.Point(1007, 176)
        Me.K5exp.Name = "K5exp"
        Me.K5exp.Size = New System.Drawing.Size(25, 22)
        Me.K5exp.TabIndex = 64
        Me.K5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K5Prating
        '
        Me.K5Prating.BackColor = System.Drawing.Color.Crimson
        Me.K5Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5Prating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K5Prating.ForeColor = System.Drawing.Color.White
        Me.K5Prating.Location = New System.Drawing.Point(333, 175)
        Me.K5Prating.Name = "K5Prating"
        Me.K5Prating.Size = New System.Drawing.Size(34, 24)
        Me.K5Prating.Text = "70"
        Me.K5Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K5shortrating
        '
        Me.K5shortrating.BackColor = System.Drawing.Color.Crimson
        Me.K5shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5shortrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K5shortrating.ForeColor = System.Drawing.Color.White
        Me.K5shortrating.Location = New System.Drawing.Point(455, 175)
        Me.K5shortrating.Name = "K5shortrating"
        Me.K5shortrating.Size = New System.Drawing.Size(34, 24)
        Me.K5shortrating.Text = "70"
        Me.K5shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K5midrating
        '
        Me.K5midrating.BackColor = System.Drawing.Color.Crimson
        Me.K5midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5midrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K5midrating.ForeColor = System.Drawing.Color.White
        Me.K5midrating.Location = New System.Drawing.Point(565, 175)
        Me.K5midrating.Name = "K5midrating"
        Me.K5midrating.Size = New System.Drawing.Size(34, 24)
        Me.K5midrating.Text = "70"
        Me.K5midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K5longrating
        '
        Me.K5longrating.BackColor = System.Drawing.Color.Crimson
        Me.K5longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5longrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K5longrating.ForeColor = System.Drawing.Color.White
        Me.K5longrating.Location = New System.Drawing.Point(675, 175)
        Me.K5longrating.Name = "K5longrating"
        Me.K5longrating.Size = New System.Drawing.Size(34, 24)
        Me.K5longrating.Text = "70"
        Me.K5longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR1kr
        '
        Me.KR1kr.Location = New System.Drawing.Point(237, 279)
        Me.KR1kr.Name = "KR1kr"
        Me.KR1kr.Size = New System.Drawing.Size(25, 22)
        Me.KR1kr.TabIndex = 66
        Me.KR1kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR1kryds
        '
        Me.KR1kryds.Location = New System.Drawing.Point(264, 279)
        Me.KR1kryds.Name = "KR1kryds"
        Me.KR1kryds.Size = New System.Drawing.Size(44, 22)
        Me.KR1kryds.TabIndex = 67
        Me.KR1kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR1pr
        '
        Me.KR1pr.Location = New System.Drawing.Point(352, 279)
        Me.KR1pr.Name = "KR1pr"
        Me.KR1pr.Size = New System.Drawing.Size(25, 22)
        Me.KR1pr.TabIndex = 68
        Me.KR1pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR1pryds
        '
        Me.KR1pryds.Location = New System.Drawing.Point(381, 279)
        Me.KR1pryds.Name = "KR1pryds"
        Me.KR1pryds.Size = New System.Drawing.Size(44, 22)
        Me.KR1pryds.TabIndex = 69
        Me.KR1pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR1notes
        '
        Me.KR1notes.Location = New System.Drawing.Point(484, 279)
        Me.KR1notes.Name = "KR1notes"
        Me.KR1notes.Size = New System.Drawing.Size(199, 22)
        Me.KR1notes.TabIndex = 70
        '
        'KR1exp
        '
        Me.KR1exp.Location = New System.Drawing.Point(690, 279)
        Me.KR1exp.Name = "KR1exp"
        Me.KR1exp.Size = New System.Drawing.Size(25, 22)
        Me.KR1exp.TabIndex = 71
        Me.KR1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR1KRrating
        '
        Me.KR1KRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR1KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR1KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR1KRrating.ForeColor = System.Drawing.Color.White
        Me.KR1KRrating.Location = New System.Drawing.Point(312, 278)
        Me.KR1KRrating.Name = "KR1KRrating"
        Me.KR1KRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR1KRrating.Text = "70"
        Me.KR1KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR1PRrating
        '
        Me.KR1PRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR1PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR1PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR1PRrating.ForeColor = System.Drawing.Color.White
        Me.KR1PRrating.Location = New System.Drawing.Point(444, 278)
        Me.KR1PRrating.Name = "KR1PRrating"
        Me.KR1PRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR1PRrating.Text = "70"
        Me.KR1PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR2kr
        '
        Me.KR2kr.Location = New System.Drawing.Point(237, 306)
        Me.KR2kr.Name = "KR2kr"
        Me.KR2kr.Size = New System.Drawing.Size(25, 22)
        Me.KR2kr.TabIndex = 73
        Me.KR2kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2kryds
        '
        Me.KR2kryds.Location = New System.Drawing.Point(264, 306)
        Me.KR2kryds.Name = "KR2kryds"
        Me.KR2kryds.Size = New System.Drawing.Size(44, 22)
        Me.KR2kryds.TabIndex = 74
        Me.KR2kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2pr
        '
        Me.KR2pr.Location = New System.Drawing.Point(352, 306)
        Me.KR2pr.Name = "KR2pr"
        Me.KR2pr.Size = New System.Drawing.Size(25, 22)
        Me.KR2pr.TabIndex = 75
        Me.KR2pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2pryds
        '
        Me.KR2pryds.Location = New System.Drawing.Point(381, 306)
        Me.KR2pryds.Name = "KR2pryds"
        Me.KR2pryds.Size = New System.Drawing.Size(44, 22)
        Me.KR2pryds.TabIndex = 76
        Me.KR2pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2notes
        '
        Me.KR2notes.Location = New System.Drawing.Point(484, 306)
        Me.KR2notes.Name = "KR2notes"
        Me.KR2notes.Size = New System.Drawing.Size(199, 22)
        Me.KR2notes.TabIndex = 77
        '
        'KR2exp
        '
        Me.KR2exp.Location = New System.Drawing.Point(690, 306)
        Me.KR2exp.Name = "KR2exp"
        Me.KR2exp.Size = New System.Drawing.Size(25, 22)
        Me.KR2exp.TabIndex = 78
        Me.KR2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2KRrating
        '
        Me.KR2KRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR2KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR2KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR2KRrating.ForeColor = System.Drawing.Color.White
        Me.KR2KRrating.Location = New System.Drawing.Point(312, 305)
        Me.KR2KRrating.Name = "KR2KRrating"
        Me.KR2KRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR2KRrating.Text = "70"
        Me.KR2KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR3name
        '
        Me.KR3name.Location = New System.Drawing.Point(31, 333)
        Me.KR3name.Name = "KR3name"
        Me.KR3name.Size = New System.Drawing.Size(199, 22)
        Me.KR3name.TabIndex = 79
        '
        'KR3kr
        '
        Me.KR3kr.Location = New System.Drawing.Point(237, 333)
        Me.KR3kr.Name = "KR3kr"
        Me.KR3kr.Size = New System.Drawing.Size(25, 22)
        Me.KR3kr.TabIndex = 80
        Me.KR3kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR3kryds
        '
        Me.KR3kryds.Location = New System.Drawing.Point(264, 333)
        Me.KR3kryds.Name = "KR3kryds"
        Me.KR3kryds.Size = New System.Drawing.Size(44, 22)
        Me.KR3kryds.TabIndex = 81
        Me.KR3kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR3pr
        '
        Me.KR3pr.Location = New System.Drawing.Point(352, 333)
        Me.KR3pr.Name = "KR3pr"
        Me.KR3pr.Size = New System.Drawing.Size(25, 22)
        Me.KR3pr.TabIndex = 82
        Me.KR3pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR3pryds
        '
        Me.KR3pryds.Location = New System.Drawing.Point(381, 333)
        Me.KR3pryds.Name = "KR3pryds"
        Me.KR3pryds.Size = New System.Drawing.Size(44, 22)
        Me.KR3pryds.TabIndex = 83
        Me.KR3pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR3notes
        '
        Me.KR3notes.Location = New System.Drawing.Point(484, 333)
        Me.KR3notes.Name = "KR3notes"
        Me.KR3notes.Size = New System.Drawing.Size(199, 22)
        Me.KR3notes.TabIndex = 84
        '
        'KR3exp
        '
        Me.KR3exp.Location = New System.Drawing.Point(690, 333)
        Me.KR3exp.Name = "KR3exp"
        Me.KR3exp.Size = New System.Drawing.Size(25, 22)
        Me.KR3exp.TabIndex = 85
        Me.KR3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR3KRrating
        '
        Me.KR3KRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR3KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR3KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR3KRrating.ForeColor = System.Drawing.Color.White
        Me.KR3KRrating.Location = New System.Drawing.Point(312, 332)
        Me.KR3KRrating.Name = "KR3KRrating"
        Me.KR3KRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR3KRrating.Text = "70"
        Me.KR3KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR4name
        '
        Me.KR4name.Location = New System.Drawing.Point(31, 360)
        Me.KR4name.Name = "KR4name"
        Me.KR4name.Size = New System.Drawing.Size(199, 22)
        Me.KR4name.TabIndex = 86
        '
        'KR4kr
        '
        Me.KR4kr.Location = New System.Drawing.Point(237, 360)
        Me.KR4kr.Name = "KR4kr"
        Me.KR4kr.Size = New System.Drawing.Size(25, 22)
        Me.KR4kr.TabIndex = 87
        Me.KR4kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR4kryds
        '
        Me.KR4kryds.Location = New System.Drawing.Point(264, 360)
        Me.KR4kryds.Name = "KR4kryds"
        Me.KR4kryds.Size = New System.Drawing.Size(44, 22)
        Me.KR4kryds.TabIndex = 88
        Me.KR4kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR4pr
        '
        Me.KR4pr.Location = New System.Drawing.Point(352, 360)
        Me.KR4pr.Name = "KR4pr"
        Me.KR4pr.Size = New System.Drawing.Size(25, 22)
        Me.KR4pr.TabIndex = 89
        Me.KR4pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR4pryds
        '
        Me.KR4pryds.Location = New System.Drawing.Point(381, 360)
        Me.KR4pryds.Name = "KR4pryds"
        Me.KR4pryds.Size = New System.Drawing.Size(44, 22)
        Me.KR4pryds.TabIndex = 90
        Me.KR4pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR4notes
        '
        Me.KR4notes.Location = New System.Drawing.Point(484, 360)
        Me.KR4notes.Name = "KR4notes"
        Me.KR4notes.Size = New System.Drawing.Size(199, 22)
        Me.KR4notes.TabIndex = 91
        '
        'KR4exp
        '
        Me.KR4exp.Location = New System.Drawing.Point(690, 360)
        Me.KR4exp.Name = "KR4exp"
        Me.KR4exp.Size = New System.Drawing.Size(25, 22)
        Me.KR4exp.TabIndex = 92
        Me.KR4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR4KRrating
        '
        Me.KR4KRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR4KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR4KRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR4KRrating.ForeColor = System.Drawing.Color.White
        Me.KR4KRrating.Location = New System.Drawing.Point(312, 359)
        Me.KR4KRrating.Name = "KR4KRrating"
        Me.KR4KRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR4KRrating.Text = "70"
        Me.KR4KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

    End Sub

End Class
