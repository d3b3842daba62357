Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TeamCreator))
        Me.TabPage6.Controls.Add(Me.Kstarter1)
        Me.TabPage6.Controls.Add(Me.nameSTARTERS)
        Me.TabPage6.Controls.Add(Me.accentSTARTERS)
        Me.TabPage6.Controls.Add(Me.Label184)
        Me.TabPage6.Controls.Add(Me.Label185)
        Me.TabPage6.Controls.Add(Me.Label186)
        Me.TabPage6.Controls.Add(Me.Label187)
        Me.TabPage6.Controls.Add(Me.Label180)
        Me.TabPage6.Controls.Add(Me.Label181)
        Me.TabPage6.Controls.Add(Me.Label182)
        Me.TabPage6.Controls.Add(Me.Label183)
        Me.TabPage6.Controls.Add(Me.Label176)
        Me.TabPage6.Controls.Add(Me.Label177)
        Me.TabPage6.Controls.Add(Me.Label178)
        Me.TabPage6.Controls.Add(Me.Label179)
        Me.TabPage6.Controls.Add(Me.Label174)
        Me.TabPage6.Controls.Add(Me.Label175)
        Me.TabPage6.Controls.Add(Me.Label171)
        Me.TabPage6.Controls.Add(Me.Label172)
        Me.TabPage6.Controls.Add(Me.Label173)
        Me.TabPage6.Controls.Add(Me.Label168)
        Me.TabPage6.Controls.Add(Me.Label169)
        Me.TabPage6.Controls.Add(Me.Label170)
        Me.TabPage6.Controls.Add(Me.Label167)
        Me.TabPage6.Controls.Add(Me.Label166)
        Me.TabPage6.Controls.Add(Me.Label165)
        Me.TabPage6.Controls.Add(Me.DLstarter4)
        Me.TabPage6.Controls.Add(Me.DLstarter3)
        Me.TabPage6.Controls.Add(Me.DLstarter2)
        Me.TabPage6.Controls.Add(Me.DLstarter1)
        Me.TabPage6.Controls.Add(Me.LBstarter4)
        Me.TabPage6.Controls.Add(Me.LBstarter3)
        Me.TabPage6.Controls.Add(Me.LBstarter2)
        Me.TabPage6.Controls.Add(Me.LBstarter1)
        Me.TabPage6.Controls.Add(Me.DBstarter4)
        Me.TabPage6.Controls.Add(Me.DBstarter3)
        Me.TabPage6.Controls.Add(Me.DBstarter2)
        Me.TabPage6.Controls.Add(Me.DBstarter1)
        Me.TabPage6.Controls.Add(Me.OLstarter5)
        Me.TabPage6.Controls.Add(Me.OLstarter4)
        Me.TabPage6.Controls.Add(Me.OLstarter3)
        Me.TabPage6.Controls.Add(Me.OLstarter2)
        Me.TabPage6.Controls.Add(Me.OLstarter1)
        Me.TabPage6.Controls.Add(Me.WRstarter3)
        Me.TabPage6.Controls.Add(Me.WRstarter2)
        Me.TabPage6.Controls.Add(Me.WRstarter1)
        Me.TabPage6.Controls.Add(Me.RBstarter2)
        Me.TabPage6.Controls.Add(Me.RBstarter1)
        Me.TabPage6.Controls.Add(Me.QBstarter1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "     STARTING LINEUPS     "
        '
        'SortMachine
        '
        Me.SortMachine.AllowUserToOrderColumns = True
        Me.SortMachine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SortMachine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnName, Me.ColumnData})
        Me.SortMachine.Location = New System.Drawing.Point(961, 319)
        Me.SortMachine.Margin = New System.Windows.Forms.Padding(4)
        Me.SortMachine.Name = "SortMachine"
        Me.SortMachine.RowHeadersWidth = 51
        Me.SortMachine.Size = New System.Drawing.Size(320, 185)
        Me.SortMachine.TabIndex = 526
        Me.SortMachine.Visible = False
        '
        'ColumnName
        '
        Me.ColumnName.HeaderText = "Name"
        Me.ColumnName.MinimumWidth = 6
        Me.ColumnName.Name = "ColumnName"
        Me.ColumnName.Width = 125
        '
        'ColumnData
        '
        Me.ColumnData.HeaderText = "Data"
        Me.ColumnData.MinimumWidth = 6
        Me.ColumnData.Name = "ColumnData"
        Me.ColumnData.Width = 125
        '
        'baseDstarters
        '
        Me.baseDstarters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.baseDstarters.FormattingEnabled = True
        Me.baseDstarters.Items.AddRange(New Object() {"3-4 Defensive Base", "4-3 Defensive Base"})
        Me.baseDstarters.Location = New System.Drawing.Point(767, 457)
        Me.baseDstarters.Margin = New System.Windows.Forms.Padding(4)
        Me.baseDstarters.Name = "baseDstarters"
        Me.baseDstarters.Size = New System.Drawing.Size(227, 24)
        Me.baseDstarters.TabIndex = 2
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(715, 484)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(319, 28)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "RECOMMENDED STARTERS"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'editPOS5
        '
        Me.editPOS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS5.Location = New System.Drawing.Point(704, 378)
        Me.editPOS5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS5.Name = "editPOS5"
        Me.editPOS5.Size = New System.Drawing.Size(45, 15)
        Me.editPOS5.TabIndex = 522
        Me.editPOS5.Text = "OL"
        Me.editPOS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS5.Visible = False
        '
        'editPOS4
        '
        Me.editPOS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS4.Location = New System.Drawing.Point(704, 351)
        Me.editPOS4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS4.Name = "editPOS4"
        Me.editPOS4.Size = New System.Drawing.Size(45, 15)
        Me.editPOS4.TabIndex = 521
        Me.editPOS4.Text = "OL"
        Me.editPOS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS4.Visible = False
        '
        'editPOS3
        '
        Me.editPOS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS3.Location = New System.Drawing.Point(704, 324)
        Me.editPOS3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS3.Name = "editPOS3"
        Me.editPOS3.Size = New System.Drawing.Size(45, 15)
        Me.editPOS3.TabIndex = 520
        Me.editPOS3.Text = "OL"
        Me.editPOS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS3.Visible = False
        '
        'editPOS2
        '
        Me.editPOS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS2.Location = New System.Drawing.Point(704, 298)
        Me.editPOS2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS2.Name = "editPOS2"
        Me.editPOS2.Size = New System.Drawing.Size(45, 15)
        Me.editPOS2.TabIndex = 519
        Me.editPOS2.Text = "OL"
        Me.editPOS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS2.Visible = False
        '
        'editPOS1
        '
        Me.editPOS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS1.Location = New System.Drawing.Point(704, 271)
        Me.editPOS1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS1.Name = "editPOS1"
        Me.editPOS1.Size = New System.Drawing.Size(45, 15)
        Me.editPOS1.TabIndex = 518
        Me.editPOS1.Text = "OL"
        Me.editPOS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS1.Visible = False
        '
        'editNAME5
        '
        Me.editNAME5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME5.FormattingEnabled = True
        Me.editNAME5.Location = New System.Drawing.Point(749, 373)
        Me.editNAME5.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME5.Name = "editNAME5"
        Me.editNAME5.Size = New System.Drawing.Size(293, 24)
        Me.editNAME5.TabIndex = 517
        Me.editNAME5.Visible = False
        '
        'editNAME4
        '
        Me.editNAME4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME4.FormattingEnabled = True
        Me.editNAME4.Location = New System.Drawing.Point(749, 346)
        Me.editNAME4.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME4.Name = "editNAME4"
        Me.editNAME4.Size = New System.Drawing.Size(293, 24)
        Me.editNAME4.TabIndex = 516
        Me.editNAME4.Visible = False
        '
        'editNAME3
        '
        Me.editNAME3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME3.FormattingEnabled = True
        Me.editNAME3.Location = New System.Drawing.Point(749, 319)
        Me.editNAME3.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME3.Name = "editNAME3"
        Me.editNAME3.Size = New System.Drawing.Size(293, 24)
        Me.editNAME3.TabIndex = 515
        Me.editNAME3.Visible = False
        '
        'editNAME2
        '
        Me.editNAME2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME2.FormattingEnabled = True
        Me.editNAME2.Location = New System.Drawing.Point(749, 292)
        Me.editNAME2.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME2.Name = "editNAME2"
        Me.editNAME2.Size = New System.Drawing.Size(293, 24)
        Me.editNAME2.TabIndex = 514
        Me.editNAME2.Visible = False
        '
        'editNAME1
        '
        Me.editNAME1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME1.FormattingEnabled = True
        Me.editNAME1.Location = New System.Drawing.Point(749, 265)
        Me.editNAME1.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME1.Name = "editNAME1"
        Me.editNAME1.Size = New System.Drawing.Size(293, 24)
        Me.editNAME1.TabIndex = 513
        Me.editNAME1.Visible = False
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Maroon
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.White
        Me.Label212.Location = New System.Drawing.Point(696, 437)
        Me.Label212.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(329, 15)
        Me.Label212.TabIndex = 512
        Me.Label212.Text = "DOUBLE CLICK ANY UNIT TO CHANGE STARTERS"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DRR
        '
        Me.DRR.AutoSize = True
        Me.DRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRR.ForeColor = System.Drawing.Color.DarkRed
        Me.DRR.Location = New System.Drawing.Point(972, 226)
        Me.DRR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DRR.Name = "DRR"
        Me.DRR.Size = New System.Drawing.Size(46, 31)
        Me.DRR.TabIndex = 511
        Me.DRR.Text = "70"
        Me.DRR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DPR
        '
        Me.DPR.AutoSize = True
        Me.DPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DPR.ForeColor = System.Drawing.Color.DarkRed
        Me.DPR.Location = New System.Drawing.Point(888, 226)
        Me.DPR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DPR.Name = "DPR"
        Me.DPR.Size = New System.Drawing.Size(46, 31)
        Me.DPR.TabIndex = 510
        Me.DPR.Text = "70"
        Me.DPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ORR
        '
        Me.ORR.AutoSize = True
        Me.ORR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORR.ForeColor = System.Drawing.Color.DarkRed
        Me.ORR.Location = New System.Drawing.Point(808, 226)
        Me.ORR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ORR.Name = "ORR"
        Me.ORR.Size = New System.Drawing.Size(46, 31)
        Me.ORR.TabIndex = 509
        Me.ORR.Text = "70"
        Me.ORR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPR
        '
        Me.OPR.AutoSize = True
        Me.OPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPR.ForeColor = System.Drawing.Color.DarkRed
        Me.OPR.Location = New System.Drawing.Point(724, 226)
        Me.OPR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OPR.Name = "OPR"
        Me.OPR.Size = New System.Drawing.Size(46, 31)
        Me.OPR.TabIndex = 508
        Me.OPR.Text = "70"
        Me.OPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(959, 194)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(71, 30)
        Me.Label206.TabIndex = 507
        Me.Label206.Text = "DEFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & "RUN"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(876, 194)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(71, 30)
        Me.Label207.TabIndex = 506
        Me.Label207.Text = "DEFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PASS"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(795, 194)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(70, 30)
        Me.Label205.TabIndex = 505
        Me.Label205.Text = "OFFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & "RUN"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(712, 194)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(70, 30)
        Me.Label204.TabIndex = 504
        Me.Label204.Text = "OFFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PASS"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(707, 164)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(39, 15)
        Me.Label196.TabIndex = 503
        Me.Label196.Text = "PR B"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(707, 132)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(38, 15)
        Me.Label197.TabIndex = 502
        Me.Label197.Text = "PR A"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(707, 100)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(39, 15)
        Me.Label198.TabIndex = 501
        Me.Label198.Text = "KR B"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(707, 68)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(38, 15)
        Me.Label199.TabIndex = 500
        Me.Label199.Text = "KR A"
        '
        'PRstarter2
        '
        Me.PRstarter2.BackColor = System.Drawing.Color.Black
        Me.PRstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRstarter2.ForeColor = System.Drawing.Color.White
        Me.PRstarter2.Location = New System.Drawing.Point(751, 153)
        Me.PRstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PRstarter2.Name = "PRstarter2"
        Me.PRstarter2.Size = New System.Drawing.Size(284, 32)
        Me.PRstarter2.TabIndex = 499
        Me.PRstarter2.Text = "(none)"
        Me.PRstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRstarter1
        '
        Me.PRstarter1.BackColor = System.Drawing.Color.Black
        Me.PRstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRstarter1.ForeColor = System.Drawing.Color.White
        Me.PRstarter1.Location = New System.Drawing.Point(751, 121)
        Me.PRstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PRstarter1.Name = "PRstarter1"
        Me.PRstarter1.Size = New System.Drawing.Size(284, 32)
        Me.PRstarter1.TabIndex = 498
        Me.PRstarter1.Text = "(none)"
        Me.PRstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KRstarter2
        '
        Me.KRstarter2.BackColor = System.Drawing.Color.Black
        Me.KRstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KRstarter2.ForeColor = System.Drawing.Color.White
        Me.KRstarter2.Location = New System.Drawing.Point(751, 89)
        Me.KRstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KRstarter2.Name = "KRstarter2"
        Me.KRstarter2.Size = New System.Drawing.Size(284, 32)
        Me.KRstarter2.TabIndex = 497
        Me.KRstarter2.Text = "(none)"
        Me.KRstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KRstarter1
        '
        Me.KRstarter1.BackColor = System.Drawing.Color.Black
        Me.KRstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KRstarter1.ForeColor = System.Drawing.Color.White
        Me.KRstarter1.Location = New System.Drawing.Point(751, 57)
        Me.KRstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KRstarter1.Name = "KRstarter1"
        Me.KRstarter1.Size = New System.Drawing.Size(284, 32)
        Me.KRstarter1.TabIndex = 496
        Me.KRstarter1.Text = "(none)"
        Me.KRstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(28, 462)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(35, 15)
        Me.Label190.TabIndex = 495
        Me.Label190.Text = "KOS"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(375, 457)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(16, 15)
        Me.Label191.TabIndex = 494
        Me.Label191.Text = "P"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(44, 430)
        Me.Label192.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(16, 15)
        Me.Label192.TabIndex = 493
        Me.Label192.Text = "K"
        '
        'KOSstarter1
        '
        Me.KOSstarter1.BackColor = System.Drawing.Color.Black
        Me.KOSstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOSstarter1.ForeColor = System.Drawing.Color.White
        Me.KOSstarter1.Location = New System.Drawing.Point(67, 450)
        Me.KOSstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KOSstarter1.Name = "KOSstarter1"
        Me.KOSstarter1.Size = New System.Drawing.Size(284, 32)
        Me.KOSstarter1.TabIndex = 492
        Me.KOSstarter1.Text = "(none)"
        Me.KOSstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pstarter1
        '
        Me.Pstarter1.BackColor = System.Drawing.Color.Black
        Me.Pstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstarter1.ForeColor = System.Drawing.Color.White
        Me.Pstarter1.Location = New System.Drawing.Point(399, 446)
        Me.Pstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Pstarter1.Name = "Pstarter1"
        Me.Pstarter1.Size = New System.Drawing.Size(284, 32)
        Me.Pstarter1.TabIndex = 491
        Me.Pstarter1.Text = "(none)"
        Me.Pstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kstarter1
        '
        Me.Kstarter1.BackColor = System.Drawing.Color.Black
        Me.Kstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kstarter1.ForeColor = System.Drawing.Color.White
        Me.Kstarter1.Location = New System.Drawing.Point(67, 418)
        Me.Kstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Kstarter1.Name = "Kstarter1"
        Me.Kstarter1.Size = New System.Drawing.Size(284, 32)
        Me.Kstarter1.TabIndex = 490
        Me.Kstarter1.Text = "(none)"
        Me.Kstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nameSTARTERS
        '
        Me.nameSTARTERS.BackColor = System.Drawing.Color.Black
        Me.nameSTARTERS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameSTARTERS.ForeColor = System.Drawing.Color.White
        Me.nameSTARTERS.Location = New System.Drawing.Point(197, 4)
        Me.nameSTARTERS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.nameSTARTERS.Name = "nameSTARTERS"
        Me.nameSTARTERS.Size = New System.Drawing.Size(667, 33)
        Me.nameSTARTERS.TabIndex = 488
        Me.nameSTARTERS.Text = "Label1"
        Me.nameSTARTERS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'accentSTARTERS
        '
        Me.accentSTARTERS.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.accentSTARTERS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accentSTARTERS.ForeColor = System.Drawing.Color.White
        Me.accentSTARTERS.Location = New System.Drawing.Point(191, 9)
        Me.accentSTARTERS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.accentSTARTERS.Name = "accentSTARTERS"
        Me.accentSTARTERS.Size = New System.Drawing.Size(667, 33)
        Me.accentSTARTERS.TabIndex = 489
        Me.accentSTARTERS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(371, 422)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(25, 15)
        Me.Label184.TabIndex = 136
        Me.Label184.Text = "DL"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(371, 390)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(25, 15)
        Me.Label185.TabIndex = 135
        Me.Label185.Text = "DL"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(371, 358)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(25, 15)
        Me.Label186.TabIndex = 134
        Me.Label186.Text = "DL"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(371, 326)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(25, 15)
        Me.Label187.TabIndex = 133
        Me.Label187.Text = "DL"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(371, 292)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(24, 15)
        Me.Label180.TabIndex = 132
        Me.Label180.Text = "LB"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(371, 260)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(24, 15)
        Me.Label181.TabIndex = 131
        Me.Label181.Text = "LB"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(371, 228)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(24, 15)
        Me.Label182.TabIndex = 130
        Me.Label182.Text = "LB"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(371, 196)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(24, 15)
        Me.Label183.TabIndex = 129
        Me.Label183.Text = "LB"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(371, 161)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(26, 15)
        Me.Label176.TabIndex = 128
        Me.Label176.Text = "DB"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(371, 129)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(26, 15)
        Me.Label177.TabIndex = 127
        Me.Label177.Text = "DB"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(371, 97)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(26, 15)
        Me.Label178.TabIndex = 126
        Me.Label178.Text = "DB"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(371, 65)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(26, 15)
        Me.Label179.TabIndex = 125
        Me.Label179.Text = "DB"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(40, 394)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(25, 15)
        Me.Label174.TabIndex = 124
        Me.Label174.Text = "OL"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(40, 363)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(25, 15)
        Me.Label175.TabIndex = 123
        Me.Label175.Text = "OL"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(40, 331)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(25, 15)
        Me.Label171.TabIndex = 122
        Me.Label171.Text = "OL"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(40, 299)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(25, 15)
        Me.Label172.TabIndex = 121
        Me.Label172.Text = "OL"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(40, 267)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(25, 15)
        Me.Label173.TabIndex = 120
        Me.Label173.Text = "OL"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(17, 233)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(42, 15)
        Me.Label168.TabIndex = 119
        Me.Label168.Text = "WR C"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(19, 201)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(42, 15)
        Me.Label169.TabIndex = 118
        Me.Label169.Text = "WR B"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(19, 169)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(41, 15)
        Me.Label170.TabIndex = 117
        Me.Label170.Text = "WR A"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(23, 129)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(39, 15)
        Me.Label167.TabIndex = 116
        Me.Label167.Text = "RB B"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(23, 97)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(38, 15)
        Me.Label166.TabIndex = 115
        Me.Label166.Text = "RB A"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(37, 65)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(26, 15)
        Me.Label165.TabIndex = 114
        Me.Label165.Text = "QB"
        '
        'DLstarter4
        '
        Me.DLstarter4.BackColor = System.Drawing.Color.Black
        Me.DLstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter4.ForeColor = System.Drawing.Color.White
        Me.DLstarter4.Location = New System.Drawing.Point(399, 411)
        Me.DLstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter4.Name = "DLstarter4"
        Me.DLstarter4.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter4.TabIndex = 113
        Me.DLstarter4.Text = "(none)"
        Me.DLstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DLstarter3
        '
        Me.DLstarter3.BackColor = System.Drawing.Color.Black
        Me.DLstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter3.ForeColor = System.Drawing.Color.White
        Me.DLstarter3.Location = New System.Drawing.Point(399, 379)
        Me.DLstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter3.Name = "DLstarter3"
        Me.DLstarter3.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter3.TabIndex = 112
        Me.DLstarter3.Text = "(none)"
        Me.DLstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DLstarter2
        '
        Me.DLstarter2.BackColor = System.Drawing.Color.Black
        Me.DLstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter2.ForeColor = System.Drawing.Color.White
        Me.DLstarter2.Location = New System.Drawing.Point(399, 347)
        Me.DLstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter2.Name = "DLstarter2"
        Me.DLstarter2.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter2.TabIndex = 111
        Me.DLstarter2.Text = "(none)"
        Me.DLstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DLstarter1
        '
        Me.DLstarter1.BackColor = System.Drawing.Color.Black
        Me.DLstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter1.ForeColor = System.Drawing.Color.White
        Me.DLstarter1.Location = New System.Drawing.Point(399, 315)
        Me.DLstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter1.Name = "DLstarter1"
        Me.DLstarter1.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter1.TabIndex = 110
        Me.DLstarter1.Text = "(none)"
        Me.DLstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter4
        '
        Me.LBstarter4.BackColor = System.Drawing.Color.Black
        Me.LBstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter4.ForeColor = System.Drawing.Color.White
        Me.LBstarter4.Location = New System.Drawing.Point(399, 281)
        Me.LBstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter4.Name = "LBstarter4"
        Me.LBstarter4.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter4.TabIndex = 109
        Me.LBstarter4.Text = "(none)"
        Me.LBstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter3
        '
        Me.LBstarter3.BackColor = System.Drawing.Color.Black
        Me.LBstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter3.ForeColor = System.Drawing.Color.White
        Me.LBstarter3.Location = New System.Drawing.Point(399, 249)
        Me.LBstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter3.Name = "LBstarter3"
        Me.LBstarter3.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter3.TabIndex = 108
        Me.LBstarter3.Text = "(none)"
        Me.LBstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter2
        '
        Me.LBstarter2.BackColor = System.Drawing.Color.Black
        Me.LBstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter2.ForeColor = System.Drawing.Color.White
        Me.LBstarter2.Location = New System.Drawing.Point(399, 217)
        Me.LBstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter2.Name = "LBstarter2"
        Me.LBstarter2.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter2.TabIndex = 107
        Me.LBstarter2.Text = "(none)"
        Me.LBstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter1
        '
        Me.LBstarter1.BackColor = System.Drawing.Color.Black
        Me.LBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter1.ForeColor = System.Drawing.Color.White
        Me.LBstarter1.Location = New System.Drawing.Point(399, 185)
        Me.LBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter1.Name = "LBstarter1"
        Me.LBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter1.TabIndex = 106
        Me.LBstarter1.Text = "(none)"
        Me.LBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter4
        '
        Me.DBstarter4.BackColor = System.Drawing.Color.Black
        Me.DBstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter4.ForeColor = System.Drawing.Color.White
        Me.DBstarter4.Location = New System.Drawing.Point(399, 150)
        Me.DBstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter4.Name = "DBstarter4"
        Me.DBstarter4.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter4.TabIndex = 105
        Me.DBstarter4.Text = "(none)"
        Me.DBstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter3
        '
        Me.DBstarter3.BackColor = System.Drawing.Color.Black
        Me.DBstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter3.ForeColor = System.Drawing.Color.White
        Me.DBstarter3.Location = New System.Drawing.Point(399, 118)
        Me.DBstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter3.Name = "DBstarter3"
        Me.DBstarter3.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter3.TabIndex = 104
        Me.DBstarter3.Text = "(none)"
        Me.DBstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter2
        '
        Me.DBstarter2.BackColor = System.Drawing.Color.Black
        Me.DBstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter2.ForeColor = System.Drawing.Color.White
        Me.DBstarter2.Location = New System.Drawing.Point(399, 86)
        Me.DBstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter2.Name = "DBstarter2"
        Me.DBstarter2.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter2.TabIndex = 103
        Me.DBstarter2.Text = "(none)"
        Me.DBstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter1
        '
        Me.DBstarter1.BackColor = System.Drawing.Color.Black
        Me.DBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter1.ForeColor = System.Drawing.Color.White
        Me.DBstarter1.Location = New System.Drawing.Point(399, 54)
        Me.DBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter1.Name = "DBstarter1"
        Me.DBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter1.TabIndex = 102
        Me.DBstarter1.Text = "(none)"
        Me.DBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter5
        '
        Me.OLstarter5.BackColor = System.Drawing.Color.Black
        Me.OLstarter5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter5.ForeColor = System.Drawing.Color.White
        Me.OLstarter5.Location = New System.Drawing.Point(67, 384)
        Me.OLstarter5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter5.Name = "OLstarter5"
        Me.OLstarter5.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter5.TabIndex = 101
        Me.OLstarter5.Text = "(none)"
        Me.OLstarter5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter4
        '
        Me.OLstarter4.BackColor = System.Drawing.Color.Black
        Me.OLstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter4.ForeColor = System.Drawing.Color.White
        Me.OLstarter4.Location = New System.Drawing.Point(67, 352)
        Me.OLstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter4.Name = "OLstarter4"
        Me.OLstarter4.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter4.TabIndex = 100
        Me.OLstarter4.Text = "(none)"
        Me.OLstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter3
        '
        Me.OLstarter3.BackColor = System.Drawing.Color.Black
        Me.OLstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter3.ForeColor = System.Drawing.Color.White
        Me.OLstarter3.Location = New System.Drawing.Point(67, 320)
        Me.OLstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter3.Name = "OLstarter3"
        Me.OLstarter3.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter3.TabIndex = 99
        Me.OLstarter3.Text = "(none)"
        Me.OLstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter2
        '
        Me.OLstarter2.BackColor = System.Drawing.Color.Black
        Me.OLstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter2.ForeColor = System.Drawing.Color.White
        Me.OLstarter2.Location = New System.Drawing.Point(67, 288)
        Me.OLstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter2.Name = "OLstarter2"
        Me.OLstarter2.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter2.TabIndex = 98
        Me.OLstarter2.Text = "(none)"
        Me.OLstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter1
        '
        Me.OLstarter1.BackColor = System.Drawing.Color.Black
        Me.OLstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter1.ForeColor = System.Drawing.Color.White
        Me.OLstarter1.Location = New System.Drawing.Point(67, 256)
        Me.OLstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter1.Name = "OLstarter1"
        Me.OLstarter1.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter1.TabIndex = 97
        Me.OLstarter1.Text = "(none)"
        Me.OLstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WRstarter3
        '
        Me.WRstarter3.BackColor = System.Drawing.Color.Black
        Me.WRstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRstarter3.ForeColor = System.Drawing.Color.White
        Me.WRstarter3.Location = New System.Drawing.Point(67, 222)
        Me.WRstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WRstarter3.Name = "WRstarter3"
        Me.WRstarter3.Size = New System.Drawing.Size(284, 32)
        Me.WRstarter3.TabIndex = 96
        Me.WRstarter3.Text = "(none)"
        Me.WRstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WRstarter2
        '
        Me.WRstarter2.BackColor = System.Drawing.Color.Black
        Me.WRstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRstarter2.ForeColor = System.Drawing.Color.White
        Me.WRstarter2.Location = New System.Drawing.Point(67, 190)
        Me.WRstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WRstarter2.Name = "WRstarter2"
        Me.WRstarter2.Size = New System.Drawing.Size(284, 32)
        Me.WRstarter2.TabIndex = 95
        Me.WRstarter2.Text = "(none)"
        Me.WRstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WRstarter1
        '
        Me.WRstarter1.BackColor = System.Drawing.Color.Black
        Me.WRstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRstarter1.ForeColor = System.Drawing.Color.White
        Me.WRstarter1.Location = New System.Drawing.Point(67, 158)
        Me.WRstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WRstarter1.Name = "WRstarter1"
        Me.WRstarter1.Size = New System.Drawing.Size(284, 32)
        Me.WRstarter1.TabIndex = 94
        Me.WRstarter1.Text = "(none)"
        Me.WRstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBstarter2
        '
        Me.RBstarter2.BackColor = System.Drawing.Color.Black
        Me.RBstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBstarter2.ForeColor = System.Drawing.Color.White
        Me.RBstarter2.Location = New System.Drawing.Point(67, 123)
        Me.RBstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RBstarter2.Name = "RBstarter2"
        Me.RBstarter2.Size = New System.Drawing.Size(284, 32)
        Me.RBstarter2.TabIndex = 93
        Me.RBstarter2.Text = "(none)"
        Me.RBstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBstarter1
        '
        Me.RBstarter1.BackColor = System.Drawing.Color.Black
        Me.RBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBstarter1.ForeColor = System.Drawing.Color.White
        Me.RBstarter1.Location = New System.Drawing.Point(67, 91)
        Me.RBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RBstarter1.Name = "RBstarter1"
        Me.RBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.RBstarter1.TabIndex = 92
        Me.RBstarter1.Text = "(none)"
        Me.RBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QBstarter1
        '
        Me.QBstarter1.BackColor = System.Drawing.Color.Black
        Me.QBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QBstarter1.ForeColor = System.Drawing.Color.White
        Me.QBstarter1.Location = New System.Drawing.Point(67, 57)
        Me.QBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QBstarter1.Name = "QBstarter1"
        Me.QBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.QBstarter1.TabIndex = 91
        Me.QBstarter1.Text = "(none)"
        Me.QBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button3.AutoSize = True
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(838, 549)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(208, 31)
        Me.Button3.TabIndex = 472
        Me.Button3.Text = "MAIN MENU"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button1.AutoSize = True
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(172, 549)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 31)
        Me.Button1.TabIndex = 471
        Me.Button1.Text = "SAVE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'framework
        '
        Me.framework.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.framework.AutoSize = True
        Me.framework.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.framework.Location = New System.Drawing.Point(408, 549)
        Me.framework.Margin = New System.Windows.Forms.Padding(4)
        Me.framework.Name = "framework"
        Me.framework.Size = New System.Drawing.Size(419, 31)
        Me.framework.TabIndex = 473
        Me.framework.Text = "LOAD FRAMEWORK OF ANOTHER TEAM"
        Me.framework.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button4.AutoSize = True
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(22, 549)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 31)
        Me.Button4.TabIndex = 474
        Me.Button4.Text = "NEW"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TeamCreator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(1067, 580)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.framework)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "TeamCreator"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Team Creator"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.SortMachine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
