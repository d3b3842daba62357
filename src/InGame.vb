Partial Class InGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InGame))
        Me.Label5.Location = New System.Drawing.Point(59, 276)

        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "INJURY UPDATES"
        '
        'InjuryUpdateBox
        '
        Me.InjuryUpdateBox.BackColor = System.Drawing.Color.White
        Me.InjuryUpdateBox.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InjuryUpdateBox.Location = New System.Drawing.Point(59, 294)
        Me.InjuryUpdateBox.Margin = New System.Windows.Forms.Padding(4)
        Me.InjuryUpdateBox.Multiline = True
        Me.InjuryUpdateBox.Name = "InjuryUpdateBox"
        Me.InjuryUpdateBox.ReadOnly = True
        Me.InjuryUpdateBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.InjuryUpdateBox.Size = New System.Drawing.Size(892, 74)
        Me.InjuryUpdateBox.TabIndex = 17
        Me.InjuryUpdateBox.Text = "None"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(59, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(199, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "USER NOTES (EDITABLE)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(59, 373)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "GAME SUMMARY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(59, 87)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 17)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "GAME STATISTICS"
        '
        'unotes
        '
        Me.unotes.BackColor = System.Drawing.Color.White
        Me.unotes.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unotes.Location = New System.Drawing.Point(59, 31)
        Me.unotes.Margin = New System.Windows.Forms.Padding(4)
        Me.unotes.Multiline = True
        Me.unotes.Name = "unotes"
        Me.unotes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.unotes.Size = New System.Drawing.Size(892, 54)
        Me.unotes.TabIndex = 13
        Me.unotes.Text = "User Notes:"
        '
        'gsummary
        '
        Me.gsummary.BackColor = System.Drawing.Color.White
        Me.gsummary.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gsummary.Location = New System.Drawing.Point(59, 393)
        Me.gsummary.Margin = New System.Windows.Forms.Padding(4)
        Me.gsummary.Multiline = True
        Me.gsummary.Name = "gsummary"
        Me.gsummary.ReadOnly = True
        Me.gsummary.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.gsummary.Size = New System.Drawing.Size(892, 144)
        Me.gsummary.TabIndex = 12
        '
        'Stats
        '
        Me.Stats.BackColor = System.Drawing.Color.White
        Me.Stats.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stats.Location = New System.Drawing.Point(59, 106)
        Me.Stats.Margin = New System.Windows.Forms.Padding(4)
        Me.Stats.Multiline = True
        Me.Stats.Name = "Stats"
        Me.Stats.ReadOnly = True
        Me.Stats.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Stats.Size = New System.Drawing.Size(892, 166)
        Me.Stats.TabIndex = 11
        '
        'ReturnBtn
        '
        Me.ReturnBtn.Location = New System.Drawing.Point(422, 539)
        Me.ReturnBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.ReturnBtn.Name = "ReturnBtn"
        Me.ReturnBtn.Size = New System.Drawing.Size(149, 28)
        Me.ReturnBtn.TabIndex = 10
        Me.ReturnBtn.Text = "RETURN"
        Me.ReturnBtn.UseVisualStyleBackColor = True
        '
        'SAVE
        '
        Me.SAVE.Location = New System.Drawing.Point(230, 539)
        Me.SAVE.Margin = New System.Windows.Forms.Padding(4)
        Me.SAVE.Name = "SAVE"
        Me.SAVE.Size = New System.Drawing.Size(149, 28)
        Me.SAVE.TabIndex = 9
        Me.SAVE.Text = "SAVE"
        Me.SAVE.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label4.Location = New System.Drawing.Point(443, 533)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 65)
        Me.Label4.TabIndex = 410
        Me.Label4.Text = "PASS OFFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RUN OFFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PASS DEFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RUN DEFENSE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vpoSTAR
        '
        Me.vpoSTAR.BackColor = System.Drawing.Color.White
        Me.vpoSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.vpoSTAR.Location = New System.Drawing.Point(325, 533)
        Me.vpoSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vpoSTAR.Name = "vpoSTAR"
        Me.vpoSTAR.Size = New System.Drawing.Size(116, 17)
        Me.vpoSTAR.TabIndex = 411
        Me.vpoSTAR.Text = "00"
        Me.vpoSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vroSTAR
        '
        Me.vroSTAR.BackColor = System.Drawing.Color.White
        Me.vroSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.vroSTAR.Location = New System.Drawing.Point(325, 549)
        Me.vroSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vroSTAR.Name = "vroSTAR"
        Me.vroSTAR.Size = New System.Drawing.Size(116, 17)
        Me.vroSTAR.TabIndex = 412
        Me.vroSTAR.Text = "00"
        Me.vroSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vpdSTAR
        '
        Me.vpdSTAR.BackColor = System.Drawing.Color.White
        Me.vpdSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.vpdSTAR.Location = New System.Drawing.Point(325, 564)
        Me.vpdSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vpdSTAR.Name = "vpdSTAR"
        Me.vpdSTAR.Size = New System.Drawing.Size(116, 17)
        Me.vpdSTAR.TabIndex = 413
        Me.vpdSTAR.Text = "00"
        Me.vpdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vrdSTAR
        '
        Me.vrdSTAR.BackColor = System.Drawing.Color.White
        Me.vrdSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.vrdSTAR.Location = New System.Drawing.Point(325, 580)
        Me.vrdSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vrdSTAR.Name = "vrdSTAR"
        Me.vrdSTAR.Size = New System.Drawing.Size(116, 17)
        Me.vrdSTAR.TabIndex = 414
        Me.vrdSTAR.Text = "00"
        Me.vrdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hrdSTAR
        '
        Me.hrdSTAR.BackColor = System.Drawing.Color.White
        Me.hrdSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.hrdSTAR.Location = New System.Drawing.Point(591, 580)
        Me.hrdSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hrdSTAR.Name = "hrdSTAR"
        Me.hrdSTAR.Size = New System.Drawing.Size(117, 17)
        Me.hrdSTAR.TabIndex = 418
        Me.hrdSTAR.Text = "00"
        Me.hrdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hpdSTAR
        '
        Me.hpdSTAR.BackColor = System.Drawing.Color.White
        Me.hpdSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.hpdSTAR.Location = New System.Drawing.Point(591, 564)
        Me.hpdSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hpdSTAR.Name = "hpdSTAR"
        Me.hpdSTAR.Size = New System.Drawing.Size(117, 17)
        Me.hpdSTAR.TabIndex = 417
        Me.hpdSTAR.Text = "00"
        Me.hpdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hroSTAR
        '
        Me.hroSTAR.BackColor = System.Drawing.Color.White
        Me.hroSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.hroSTAR.Location = New System.Drawing.Point(591, 549)
        Me.hroSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hroSTAR.Name = "hroSTAR"
        Me.hroSTAR.Size = New System.Drawing.Size(117, 17)
        Me.hroSTAR.TabIndex = 416
        Me.hroSTAR.Text = "00"
        Me.hroSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hpoSTAR
        '
        Me.hpoSTAR.BackColor = System.Drawing.Color.White
        Me.hpoSTAR.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Bold)
        Me.hpoSTAR.Location = New System.Drawing.Point(591, 533)
        Me.hpoSTAR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hpoSTAR.Name = "hpoSTAR"
        Me.hpoSTAR.Size = New System.Drawing.Size(117, 17)
        Me.hpoSTAR.TabIndex = 415
        Me.hpoSTAR.Text = "00"
        Me.hpoSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'playerchooser
        '
        Me.playerchooser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.playerchooser.FormattingEnabled = True
        Me.playerchooser.Location = New System.Drawing.Point(513, 602)
        Me.playerchooser.Margin = New System.Windows.Forms.Padding(4)
        Me.playerchooser.Name = "playerchooser"
        Me.playerchooser.Size = New System.Drawing.Size(195, 24)
        Me.playerchooser.TabIndex = 419
        Me.playerchooser.Visible = False
        '
        'FGchooser
        '
        Me.FGchooser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FGchooser.FormattingEnabled = True
        Me.FGchooser.Location = New System.Drawing.Point(513, 666)
        Me.FGchooser.Margin = New System.Windows.Forms.Padding(4)
        Me.FGchooser.Name = "FGchooser"
        Me.FGchooser.Size = New System.Drawing.Size(195, 24)
        Me.FGchooser.TabIndex = 420
        Me.FGchooser.Visible = False
        '
        'safetyPunter
        '
        Me.safetyPunter.Location = New System.Drawing.Point(481, 628)
        Me.safetyPunter.Margin = New System.Windows.Forms.Padding(4)
        Me.safetyPunter.Name = "safetyPunter"
        Me.safetyPunter.Size = New System.Drawing.Size(196, 44)
        Me.safetyPunter.TabIndex = 421
        Me.safetyPunter.Text = "SEND FREE KICK"
        Me.safetyPunter.UseVisualStyleBackColor = True
        Me.safetyPunter.Visible = False
        '
        'vaccent
        '
        Me.vaccent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vaccent.Location = New System.Drawing.Point(48, 15)
        Me.vaccent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vaccent.Name = "vaccent"
        Me.vaccent.Size = New System.Drawing.Size(311, 38)
        Me.vaccent.TabIndex = 422
        Me.vaccent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'haccent
        '
        Me.haccent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.haccent.Location = New System.Drawing.Point(674, 15)
        Me.haccent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.haccent.Name = "haccent"
        Me.haccent.Size = New System.Drawing.Size(311, 38)
        Me.haccent.TabIndex = 423
        Me.haccent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'twoptkneel
        '
        Me.twoptkneel.Location = New System.Drawing.Point(192, 698)
        Me.twoptkneel.Margin = New System.Windows.Forms.Padding(4)
        Me.twoptkneel.Name = "twoptkneel"
        Me.twoptkneel.Size = New System.Drawing.Size(76, 30)
        Me.twoptkneel.TabIndex = 424
        Me.twoptkneel.Text = "KNEEL"
        Me.twoptkneel.UseVisualStyleBackColor = True
        Me.twoptkneel.Visible = False
        '
        'puntFakeRun
        '
        Me.puntFakeRun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puntFakeRun.Location = New System.Drawing.Point(48, 674)
        Me.puntFakeRun.Margin = New System.Windows.Forms.Padding(4)
        Me.puntFakeRun.Name = "puntFakeRun"
        Me.puntFakeRun.Size = New System.Drawing.Size(204, 31)
        Me.puntFakeRun.TabIndex = 425
        Me.puntFakeRun.Text = "FAKE PUNT RUN"
        Me.puntFakeRun.UseVisualStyleBackColor = True
        Me.puntFakeRun.Visible = False
        '
        'puntFakePass
        '
        Me.puntFakePass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puntFakePass.Location = New System.Drawing.Point(48, 703)
        Me.puntFakePass.Margin = New System.Windows.Forms.Padding(4)
        Me.puntFakePass.Name = "puntFakePass"
        Me.puntFakePass.Size = New System.Drawing.Size(204, 31)
        Me.puntFakePass.TabIndex = 426
        Me.puntFakePass.Text = "FAKE PUNT PASS"
        Me.puntFakePass.UseVisualStyleBackColor = True
        Me.puntFakePass.Visible = False
        '
        'kickTheFG
        '
        Me.kickTheFG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kickTheFG.Location = New System.Drawing.Point(48, 606)
        Me.kickTheFG.Margin = New System.Windows.Forms.Padding(4)
        Me.kickTheFG.Name = "kickTheFG"
        Me.kickTheFG.Size = New System.Drawing.Size(204, 49)
        Me.kickTheFG.TabIndex = 427
        Me.kickTheFG.Text = "KICK FIELD GOAL"
        Me.kickTheFG.UseVisualStyleBackColor = True
        Me.kickTheFG.Visible = False
        '
        'OLbox
        '
        Me.OLbox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OLbox.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameforOL, Me.RBg, Me.PBg, Me.RBb, Me.PBb})
        Me.OLbox.Location = New System.Drawing.Point(1020, 17)
        Me.OLbox.Margin = New System.Windows.Forms.Padding(4)
        Me.OLbox.Name = "OLbox"
        Me.OLbox.RowHeadersWidth = 51
        Me.OLbox.Size = New System.Drawing.Size(320, 185)
        Me.OLbox.TabIndex = 428
        Me.OLbox.Visible = False
        '
        'NameforOL
        '
        Me.NameforOL.HeaderText = "Name"
        Me.NameforOL.MinimumWidth = 6
        Me.NameforOL.Name = "NameforOL"
        Me.NameforOL.Width = 125
        '
        'RBg
        '
        Me.RBg.HeaderText = "RBg"
        Me.RBg.MinimumWidth = 6
        Me.RBg.Name = "RBg"
        Me.RBg.Width = 125
        '
        'PBg
        '
        Me.PBg.HeaderText = "PBg"
        Me.PBg.MinimumWidth = 6
        Me.PBg.Name = "PBg"
        Me.PBg.Width = 125
        '
        'RBb
        '
        Me.RBb.HeaderText = "RBb"
        Me.RBb.MinimumWidth = 6
        Me.RBb.Name = "RBb"
        Me.RBb.Width = 125
        '
        'PBb
        '
        Me.PBb.HeaderText = "PBb"
        Me.PBb.MinimumWidth = 6
        Me.PBb.Name = "PBb"
        Me.PBb.Width = 125
        '
        'OLhbox
        '
        Me.OLhbox.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OLhbox.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63})
        Me.OLhbox.Location = New System.Drawing.Point(1024, -23)
        Me.OLhbox.Margin = New System.Windows.Forms.Padding(4)
        Me.OLhbox.Name = "OLhbox"
        Me.OLhbox.RowHeadersWidth = 51
        Me.OLhbox.Size = New System.Drawing.Size(320, 185)
        Me.OLhbox.TabIndex = 429
        Me.OLhbox.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn59.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 125
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.HeaderText = "RBg"
        Me.DataGridViewTextBoxColumn60.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 125
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "PBg"
        Me.DataGridViewTextBoxColumn61.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 125
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "RBb"
        Me.DataGridViewTextBoxColumn62.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 125
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.HeaderText = "PBb"
        Me.DataGridViewTextBoxColumn63.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 125
        '
        'InGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.nSB
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1035, 778)
        Me.ControlBox = False
        Me.Controls.Add(Me.Hnametitle)
        Me.Controls.Add(Me.OLhbox)
        Me.Controls.Add(Me.OLbox)
        Me.Controls.Add(Me.statpanel)
        Me.Controls.Add(Me.safetyPunter)
        Me.Controls.Add(Me.FGchooser)
        Me.Controls.Add(Me.Vnametitle)
        Me.Controls.Add(Me.defendright)
        Me.Controls.Add(Me.defendleft)
        Me.Controls.Add(Me.winddial)
        Me.Controls.Add(Me.tempdisplay1)
        Me.Controls.Add(Me.weatherbox1)
        Me.Controls.Add(Me.cityname)
        Me.Controls.Add(Me.startgame)
        Me.Controls.Add(Me.gofor2)
        Me.Controls.Add(Me.puntaway)
        Me.Controls.Add(Me.puntto)
        Me.Controls.Add(Me.vcoachbox)
        Me.Controls.Add(Me.voffensebox)
        Me.Controls.Add(Me.hcoachbox)
        Me.Controls.Add(Me.hoffensebox)
        Me.Controls.Add(Me.Stadiumname)
        Me.Controls.Add(Me.Optionbutton)
        Me.Controls.Add(Me.Playaction)
        Me.Controls.Add(Me.Defenseselect)
        Me.Controls.Add(Me.KBtimeout)
        Me.Controls.Add(Me.kbprompt)
        Me.Controls.Add(Me.TabControl3)
        Me.Controls.Add(Me.Passtype)
        Me.Controls.Add(Me.mainmenubutton)
        Me.Controls.Add(Me.vunit)
        Me.Controls.Add(Me.hunit)
        Me.Controls.Add(Me.Heads)
        Me.Controls.Add(Me.FIELDGOAL)
        Me.Controls.Add(Me.PUNT)
        Me.Controls.Add(Me.vQBComboBox1)
        Me.Controls.Add(Me.vRBComboBox1)
        Me.Controls.Add(Me.hRBComboBox1)
        Me.Controls.Add(Me.Runtype)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Inbounds)
        Me.Controls.Add(Me.viewstats)
        Me.Controls.Add(Me.runit2)
        Me.Controls.Add(Me.passit2)
        Me.Controls.Add(Me.kickPAT)
        Me.Controls.Add(Me.Passfor2pt)
        Me.Controls.Add(Me.Runfor2pt)
        Me.Controls.Add(Me.passit)
        Me.Controls.Add(Me.SPIKE)
        Me.Controls.Add(Me.VTIMEOUT)
        Me.Controls.Add(Me.HTIMEOUT)
        Me.Controls.Add(Me.QBKNEEL)
        Me.Controls.Add(Me.NEXTPLAY)
        Me.Controls.Add(Me.OutofBounds)
        Me.Controls.Add(Me.BACK)
        Me.Controls.Add(Me.vr1)
        Me.Controls.Add(Me.SPECIAL)
        Me.Controls.Add(Me.Run)
        Me.Controls.Add(Me.Exitbutton)
        Me.Controls.Add(Me.Onsideskick)
        Me.Controls.Add(Me.Squibkick)
        Me.Controls.Add(Me.Normalkick)
        Me.Controls.Add(Me.Receive)
        Me.Controls.Add(Me.Kick)
        Me.Controls.Add(Me.Tails)
        Me.Controls.Add(Me.vhelmet)
        Me.Controls.Add(Me.ballonhsb)
        Me.Controls.Add(Me.ballonvsb)
        Me.Controls.Add(Me.Timesb)
        Me.Controls.Add(Me.hposssb)
        Me.Controls.Add(Me.vposssb)
        Me.Controls.Add(Me.ballOnsb)
        Me.Controls.Add(Me.Distancesb)
        Me.Controls.Add(Me.qtrsb)
        Me.Controls.Add(Me.downsb)
        Me.Controls.Add(Me.hTOLsb)
        Me.Controls.Add(Me.vTOLsb)
        Me.Controls.Add(Me.pbp)
        Me.Controls.Add(Me.hhelmet)
        Me.Controls.Add(Me.hrdSTAR)
        Me.Controls.Add(Me.hpdSTAR)
        Me.Controls.Add(Me.hroSTAR)
        Me.Controls.Add(Me.hpoSTAR)
        Me.Controls.Add(Me.vrdSTAR)
        Me.Controls.Add(Me.vpdSTAR)
        Me.Controls.Add(Me.vroSTAR)
        Me.Controls.Add(Me.vpoSTAR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PASS)
        Me.Controls.Add(Me.vaccent)
        Me.Controls.Add(Me.vscoresb)
        Me.Controls.Add(Me.hQBCombobox1)
        Me.Controls.Add(Me.playerchooser)
        Me.Controls.Add(Me.twoptkneel)
        Me.Controls.Add(Me.kickTheFG)
        Me.Controls.Add(Me.puntFakePass)
        Me.Controls.Add(Me.puntFakeRun)
        Me.Controls.Add(Me.Defensivechoice)
        Me.Controls.Add(Me.haccent)
        Me.Controls.Add(Me.hscoresb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "InGame"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELNORIX Football"
        CType(Me.vposssb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hposssb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ballonvsb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ballonhsb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vhelmet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hhelmet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vRBData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hRBdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hWRData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vWRdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vKRData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vQBData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vPRdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hQBdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hKRdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hPRdata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.hDefense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.hSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hpuntdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hKdata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.vDefense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.vSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vPuntdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vKdata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.weatherbox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winddial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.statpanel.ResumeLayout(False)
        Me.statpanel.PerformLayout()
        CType(Me.OLbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OLhbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
