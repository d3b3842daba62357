Partial Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TabPage4.Controls.Add(Me.K4shatt)
        Me.TabPage4.Controls.Add(Me.K4lg)
        Me.TabPage4.Controls.Add(Me.K4p)
        Me.TabPage4.Controls.Add(Me.K4pyds)
        Me.TabPage4.Controls.Add(Me.K3lgmade)
        Me.TabPage4.Controls.Add(Me.K3lgatt)
        Me.TabPage4.Controls.Add(Me.K3midmade)
        Me.TabPage4.Controls.Add(Me.K3midatt)
        Me.TabPage4.Controls.Add(Me.K3notes)
        Me.TabPage4.Controls.Add(Me.K3tb)
        Me.TabPage4.Controls.Add(Me.K3name)
        Me.TabPage4.Controls.Add(Me.K3shmade)
        Me.TabPage4.Controls.Add(Me.K3shatt)
        Me.TabPage4.Controls.Add(Me.K3lg)
        Me.TabPage4.Controls.Add(Me.K3p)
        Me.TabPage4.Controls.Add(Me.K3pyds)
        Me.TabPage4.Controls.Add(Me.K2lgmade)
        Me.TabPage4.Controls.Add(Me.K2lgatt)
        Me.TabPage4.Controls.Add(Me.K2midmade)
        Me.TabPage4.Controls.Add(Me.K2midatt)
        Me.TabPage4.Controls.Add(Me.K2notes)
        Me.TabPage4.Controls.Add(Me.K2tb)
        Me.TabPage4.Controls.Add(Me.K2name)
        Me.TabPage4.Controls.Add(Me.K2shmade)
        Me.TabPage4.Controls.Add(Me.K2shatt)
        Me.TabPage4.Controls.Add(Me.K2lg)
        Me.TabPage4.Controls.Add(Me.K2p)
        Me.TabPage4.Controls.Add(Me.K2pyds)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.K1lgmade)
        Me.TabPage4.Controls.Add(Me.K1lgatt)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.Controls.Add(Me.Label80)
        Me.TabPage4.Controls.Add(Me.K1midmade)
        Me.TabPage4.Controls.Add(Me.K1midatt)
        Me.TabPage4.Controls.Add(Me.Label115)
        Me.TabPage4.Controls.Add(Me.Label111)
        Me.TabPage4.Controls.Add(Me.Label98)
        Me.TabPage4.Controls.Add(Me.K1notes)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.Label92)
        Me.TabPage4.Controls.Add(Me.Label90)
        Me.TabPage4.Controls.Add(Me.Label89)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.K1tb)
        Me.TabPage4.Controls.Add(Me.K1shatt)
        Me.TabPage4.Controls.Add(Me.K1shmade)
        Me.TabPage4.Controls.Add(Me.K1name)
        Me.TabPage4.Controls.Add(Me.K1lg)
        Me.TabPage4.Controls.Add(Me.K1pyds)
        Me.TabPage4.Controls.Add(Me.K1p)
        Me.TabPage4.Controls.Add(Me.KR2name)
        Me.TabPage4.Controls.Add(Me.KR1name)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(795, 418)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "     SPECIAL TEAMS     "
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Location = New System.Drawing.Point(262, 340)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 601
        Me.Label16.Text = "Penalties are saved as a rate per game."
        Me.SeasonLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SeasonLength.FormattingEnabled = True
        Me.SeasonLength.Items.AddRange(New Object() {"18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4"})
        Me.SeasonLength.Location = New System.Drawing.Point(210, 337)
        Me.SeasonLength.Name = "SeasonLength"
        Me.SeasonLength.Size = New System.Drawing.Size(45, 21)
        Me.SeasonLength.TabIndex = 545
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Location = New System.Drawing.Point(160, 341)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 602
        Me.Label15.Text = "GAMES"
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Location = New System.Drawing.Point(22, 341)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 603
        Me.Label14.Text = "PENALTIES"
        Me.Penaltycount.Location = New System.Drawing.Point(100, 337)
        Me.Penaltycount.Name = "Penaltycount"
        Me.Penaltycount.Size = New System.Drawing.Size(38, 20)
        Me.Penaltycount.TabIndex = 544
        Me.Penaltycount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label130.Location = New System.Drawing.Point(22, 370)
        Me.Label130.Name = "Label130"
        Me.Label130.TabIndex = 604
        Me.Label130.Text = "All negative numbers should be replaced by 0s instead."
        Me.KR4PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR4PRrating.Location = New System.Drawing.Point(336, 293)
        Me.KR4PRrating.Name = "KR4PRrating"
        Me.KR4PRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR4PRrating.TabIndex = 610
        Me.KR4PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR3PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR3PRrating.Location = New System.Drawing.Point(336, 271)
        Me.KR3PRrating.Name = "KR3PRrating"
        Me.KR3PRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR3PRrating.TabIndex = 611
        Me.KR3PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR2PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR2PRrating.Location = New System.Drawing.Point(336, 249)
        Me.KR2PRrating.Name = "KR2PRrating"
        Me.KR2PRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR2PRrating.TabIndex = 612
        Me.KR2PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR1PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR1PRrating.Location = New System.Drawing.Point(336, 227)
        Me.KR1PRrating.Name = "KR1PRrating"
        Me.KR1PRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR1PRrating.TabIndex = 613
        Me.KR1PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR4KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR4KRrating.Location = New System.Drawing.Point(366, 293)
        Me.KR4KRrating.Name = "KR4KRrating"
        Me.KR4KRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR4KRrating.TabIndex = 614
        Me.KR4KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR3KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR3KRrating.Location = New System.Drawing.Point(366, 271)
        Me.KR3KRrating.Name = "KR3KRrating"
        Me.KR3KRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR3KRrating.TabIndex = 615
        Me.KR3KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR2KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR2KRrating.Location = New System.Drawing.Point(366, 249)
        Me.KR2KRrating.Name = "KR2KRrating"
        Me.KR2KRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR2KRrating.TabIndex = 616
        Me.KR2KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR1KRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR1KRrating.Location = New System.Drawing.Point(366, 227)
        Me.KR1KRrating.Name = "KR1KRrating"
        Me.KR1KRrating.Size = New System.Drawing.Size(26, 20)
        Me.KR1KRrating.TabIndex = 617
        Me.KR1KRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K5Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5Prating.Location = New System.Drawing.Point(250, 143)
        Me.K5Prating.Name = "K5Prating"
        Me.K5Prating.Size = New System.Drawing.Size(26, 20)
        Me.K5Prating.TabIndex = 618
        Me.K5Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K4Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4Prating.Location = New System.Drawing.Point(250, 121)
        Me.K4Prating.Name = "K4Prating"
        Me.K4Prating.Size = New System.Drawing.Size(26, 20)
        Me.K4Prating.TabIndex = 619
        Me.K4Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K3Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3Prating.Location = New System.Drawing.Point(250, 99)
        Me.K3Prating.Name = "K3Prating"
        Me.K3Prating.Size = New System.Drawing.Size(26, 20)
        Me.K3Prating.TabIndex = 620
        Me.K3Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K2Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2Prating.Location = New System.Drawing.Point(250, 77)
        Me.K2Prating.Name = "K2Prating"
        Me.K2Prating.Size = New System.Drawing.Size(26, 20)
        Me.K2Prating.TabIndex = 621
        Me.K2Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K1Prating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1Prating.Location = New System.Drawing.Point(250, 55)
        Me.K1Prating.Name = "K1Prating"
        Me.K1Prating.Size = New System.Drawing.Size(26, 20)
        Me.K1Prating.TabIndex = 622
        Me.K1Prating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K5shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5shortrating.Location = New System.Drawing.Point(342, 143)
        Me.K5shortrating.Name = "K5shortrating"
        Me.K5shortrating.Size = New System.Drawing.Size(26, 20)
        Me.K5shortrating.TabIndex = 623
        Me.K5shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K4shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4shortrating.Location = New System.Drawing.Point(342, 121)
        Me.K4shortrating.Name = "K4shortrating"
        Me.K4shortrating.Size = New System.Drawing.Size(26, 20)
        Me.K4shortrating.TabIndex = 624
        Me.K4shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K3shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3shortrating.Location = New System.Drawing.Point(342, 99)
        Me.K3shortrating.Name = "K3shortrating"
        Me.K3shortrating.Size = New System.Drawing.Size(26, 20)
        Me.K3shortrating.TabIndex = 625
        Me.K3shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K2shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2shortrating.Location = New System.Drawing.Point(342, 77)
        Me.K2shortrating.Name = "K2shortrating"
        Me.K2shortrating.Size = New System.Drawing.Size(26, 20)
        Me.K2shortrating.TabIndex = 626
        Me.K2shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K1shortrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1shortrating.Location = New System.Drawing.Point(342, 55)
        Me.K1shortrating.Name = "K1shortrating"
        Me.K1shortrating.Size = New System.Drawing.Size(26, 20)
        Me.K1shortrating.TabIndex = 627
        Me.K1shortrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K5midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5midrating.Location = New System.Drawing.Point(428, 143)
        Me.K5midrating.Name = "K5midrating"
        Me.K5midrating.Size = New System.Drawing.Size(26, 20)
        Me.K5midrating.TabIndex = 628
        Me.K5midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K4midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4midrating.Location = New System.Drawing.Point(428, 121)
        Me.K4midrating.Name = "K4midrating"
        Me.K4midrating.Size = New System.Drawing.Size(26, 20)
        Me.K4midrating.TabIndex = 629
        Me.K4midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K3midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3midrating.Location = New System.Drawing.Point(428, 99)
        Me.K3midrating.Name = "K3midrating"
        Me.K3midrating.Size = New System.Drawing.Size(26, 20)
        Me.K3midrating.TabIndex = 630
        Me.K3midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K2midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2midrating.Location = New System.Drawing.Point(428, 77)
        Me.K2midrating.Name = "K2midrating"
        Me.K2midrating.Size = New System.Drawing.Size(26, 20)
        Me.K2midrating.TabIndex = 631
        Me.K2midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K1midrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1midrating.Location = New System.Drawing.Point(428, 55)
        Me.K1midrating.Name = "K1midrating"
        Me.K1midrating.Size = New System.Drawing.Size(26, 20)
        Me.K1midrating.TabIndex = 632
        Me.K1midrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K5longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K5longrating.Location = New System.Drawing.Point(515, 143)
        Me.K5longrating.Name = "K5longrating"
        Me.K5longrating.Size = New System.Drawing.Size(26, 20)
        Me.K5longrating.TabIndex = 633
        Me.K5longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K4longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K4longrating.Location = New System.Drawing.Point(515, 121)
        Me.K4longrating.Name = "K4longrating"
        Me.K4longrating.Size = New System.Drawing.Size(26, 20)
        Me.K4longrating.TabIndex = 634
        Me.K4longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K3longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K3longrating.Location = New System.Drawing.Point(515, 99)
        Me.K3longrating.Name = "K3longrating"
        Me.K3longrating.Size = New System.Drawing.Size(26, 20)
        Me.K3longrating.TabIndex = 635
        Me.K3longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K2longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K2longrating.Location = New System.Drawing.Point(515, 77)
        Me.K2longrating.Name = "K2longrating"
        Me.K2longrating.Size = New System.Drawing.Size(26, 20)
        Me.K2longrating.TabIndex = 636
        Me.K2longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.K1longrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.K1longrating.Location = New System.Drawing.Point(515, 55)
        Me.K1longrating.Name = "K1longrating"
        Me.K1longrating.Size = New System.Drawing.Size(26, 20)
        Me.K1longrating.TabIndex = 637
        Me.K1longrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KR4exp.Enabled = False
        Me.KR4exp.Location = New System.Drawing.Point(772, 293)
        Me.KR4exp.Name = "KR4exp"
        Me.KR4exp.Size = New System.Drawing.Size(20, 20)
        Me.KR4exp.TabIndex = 537
        Me.KR4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label102.Location = New System.Drawing.Point(768, 214)
        Me.Label102.Name = "Label102"
        Me.Label102.TabIndex = 605
        Me.Label102.Text = "EXP"
        Me.KR1exp.Enabled = False
        Me.KR1exp.Location = New System.Drawing.Point(772, 227)
        Me.KR1exp.Name = "KR1exp"
        Me.KR1exp.Size = New System.Drawing.Size(20, 20)
        Me.KR1exp.TabIndex = 516
        Me.KR1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR2exp.Enabled = False
        Me.KR2exp.Location = New System.Drawing.Point(772, 249)
        Me.KR2exp.Name = "KR2exp"
        Me.KR2exp.Size = New System.Drawing.Size(20, 20)
        Me.KR2exp.TabIndex = 523
        Me.KR2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR3exp.Enabled = False
        Me.KR3exp.Location = New System.Drawing.Point(772, 271)
        Me.KR3exp.Name = "KR3exp"
        Me.KR3exp.Size = New System.Drawing.Size(20, 20)
        Me.KR3exp.TabIndex = 530
        Me.KR3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4exp.Enabled = False
        Me.K4exp.Location = New System.Drawing.Point(772, 121)
        Me.K4exp.Name = "K4exp"
        Me.K4exp.Size = New System.Drawing.Size(20, 20)
        Me.K4exp.TabIndex = 496
        Me.K4exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5exp.Enabled = False
        Me.K5exp.Location = New System.Drawing.Point(772, 143)
        Me.K5exp.Name = "K5exp"
        Me.K5exp.Size = New System.Drawing.Size(20, 20)
        Me.K5exp.TabIndex = 509
        Me.K5exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label101.Location = New System.Drawing.Point(768, 42)
        Me.Label101.Name = "Label101"
        Me.Label101.TabIndex = 606
        Me.Label101.Text = "EXP"
        Me.K1exp.Enabled = False
        Me.K1exp.Location = New System.Drawing.Point(772, 55)
        Me.K1exp.Name = "K1exp"
        Me.K1exp.Size = New System.Drawing.Size(20, 20)
        Me.K1exp.TabIndex = 457
        Me.K1exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2exp.Enabled = False
        Me.K2exp.Location = New System.Drawing.Point(772, 77)
        Me.K2exp.Name = "K2exp"
        Me.K2exp.Size = New System.Drawing.Size(20, 20)
        Me.K2exp.TabIndex = 470
        Me.K2exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3exp.Enabled = False
        Me.K3exp.Location = New System.Drawing.Point(772, 99)
        Me.K3exp.Name = "K3exp"
        Me.K3exp.Size = New System.Drawing.Size(20, 20)
        Me.K3exp.TabIndex = 483
        Me.K3exp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR4notes.Location = New System.Drawing.Point(613, 293)
        Me.KR4notes.Name = "KR4notes"
        Me.KR4notes.Size = New System.Drawing.Size(150, 20)
        Me.KR4notes.TabIndex = 536
        Me.KR3notes.Location = New System.Drawing.Point(613, 271)
        Me.KR3notes.Name = "KR3notes"
        Me.KR3notes.Size = New System.Drawing.Size(150, 20)
        Me.KR3notes.TabIndex = 529
        Me.KR2notes.Location = New System.Drawing.Point(613, 249)
        Me.KR2notes.Name = "KR2notes"
        Me.KR2notes.Size = New System.Drawing.Size(150, 20)
        Me.KR2notes.TabIndex = 522
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label87.Location = New System.Drawing.Point(622, 214)
        Me.Label87.Name = "Label87"
        Me.Label87.TabIndex = 607
        Me.Label87.Text = "Notes for Mouseover"
        Me.KR1notes.Location = New System.Drawing.Point(613, 227)
        Me.KR1notes.Name = "KR1notes"
        Me.KR1notes.Size = New System.Drawing.Size(150, 20)
        Me.KR1notes.TabIndex = 515
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label86.Location = New System.Drawing.Point(336, 214)
        Me.Label86.Name = "Label86"
        Me.Label86.TabIndex = 608
        Me.Label86.Text = "PR / KR"
        Me.KR3name.Enabled = False
        Me.KR3name.Location = New System.Drawing.Point(23, 271)
        Me.KR3name.Name = "KR3name"
        Me.KR3name.Size = New System.Drawing.Size(150, 20)
        Me.KR3name.TabIndex = 524
        Me.KR4name.Enabled = False
        Me.KR4name.Location = New System.Drawing.Point(23, 293)
        Me.KR4name.Name = "KR4name"
        Me.KR4name.Size = New System.Drawing.Size(150, 20)
        Me.KR4name.TabIndex = 531
        Me.KR4pr.Location = New System.Drawing.Point(178, 293)
        Me.KR4pr.Name = "KR4pr"
        Me.KR4pr.Size = New System.Drawing.Size(28, 20)
        Me.KR4pr.TabIndex = 532
        Me.KR4pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR4pryds.Location = New System.Drawing.Point(210, 293)
        Me.KR4pryds.Name = "KR4pryds"
        Me.KR4pryds.Size = New System.Drawing.Size(38, 20)
        Me.KR4pryds.TabIndex = 533
        Me.KR4pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR4kr.Location = New System.Drawing.Point(256, 293)
        Me.KR4kr.Name = "KR4kr"
        Me.KR4kr.Size = New System.Drawing.Size(28, 20)
        Me.KR4kr.TabIndex = 534
        Me.KR4kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR4kryds.Location = New System.Drawing.Point(288, 293)
        Me.KR4kryds.Name = "KR4kryds"
        Me.KR4kryds.Size = New System.Drawing.Size(38, 20)
        Me.KR4kryds.TabIndex = 535
        Me.KR4kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Location = New System.Drawing.Point(182, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 609
        Me.Label8.Text = "PR"
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Location = New System.Drawing.Point(214, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 610
        Me.Label10.Text = "YDS"
        Me.KR1pr.Location = New System.Drawing.Point(178, 227)
        Me.KR1pr.Name = "KR1pr"
        Me.KR1pr.Size = New System.Drawing.Size(28, 20)
        Me.KR1pr.TabIndex = 511
        Me.KR1pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR1pryds.Location = New System.Drawing.Point(210, 227)
        Me.KR1pryds.Name = "KR1pryds"
        Me.KR1pryds.Size = New System.Drawing.Size(38, 20)
        Me.KR1pryds.TabIndex = 512
        Me.KR1pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR2pr.Location = New System.Drawing.Point(178, 249)
        Me.KR2pr.Name = "KR2pr"
        Me.KR2pr.Size = New System.Drawing.Size(28, 20)
        Me.KR2pr.TabIndex = 518
        Me.KR2pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR2pryds.Location = New System.Drawing.Point(210, 249)
        Me.KR2pryds.Name = "KR2pryds"
        Me.KR2pryds.Size = New System.Drawing.Size(38, 20)
        Me.KR2pryds.TabIndex = 519
        Me.KR2pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR3pr.Location = New System.Drawing.Point(178, 271)
        Me.KR3pr.Name = "KR3pr"
        Me.KR3pr.Size = New System.Drawing.Size(28, 20)
        Me.KR3pr.TabIndex = 525
        Me.KR3pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR3pryds.Location = New System.Drawing.Point(210, 271)
        Me.KR3pryds.Name = "KR3pryds"
        Me.KR3pryds.Size = New System.Drawing.Size(38, 20)
        Me.KR3pryds.TabIndex = 526
        Me.KR3pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label78.Location = New System.Drawing.Point(260, 214)
        Me.Label78.Name = "Label78"
        Me.Label78.TabIndex = 611
        Me.Label78.Text = "KR"
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label85.Location = New System.Drawing.Point(292, 214)
        Me.Label85.Name = "Label85"
        Me.Label85.TabIndex = 612
        Me.Label85.Text = "YDS"
        Me.KR1kr.Location = New System.Drawing.Point(256, 227)
        Me.KR1kr.Name = "KR1kr"
        Me.KR1kr.Size = New System.Drawing.Size(28, 20)
        Me.KR1kr.TabIndex = 513
        Me.KR1kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR1kryds.Location = New System.Drawing.Point(288, 227)
        Me.KR1kryds.Name = "KR1kryds"
        Me.KR1kryds.Size = New System.Drawing.Size(38, 20)
        Me.KR1kryds.TabIndex = 514
        Me.KR1kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR2kr.Location = New System.Drawing.Point(256, 249)
        Me.KR2kr.Name = "KR2kr"
        Me.KR2kr.Size = New System.Drawing.Size(28, 20)
        Me.KR2kr.TabIndex = 520
        Me.KR2kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR2kryds.Location = New System.Drawing.Point(288, 249)
        Me.KR2kryds.Name = "KR2kryds"
        Me.KR2kryds.Size = New System.Drawing.Size(38, 20)
        Me.KR2kryds.TabIndex = 521
        Me.KR2kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR3kr.Location = New System.Drawing.Point(256, 271)
        Me.KR3kr.Name = "KR3kr"
        Me.KR3kr.Size = New System.Drawing.Size(28, 20)
        Me.KR3kr.TabIndex = 527
        Me.KR3kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KR3kryds.Location = New System.Drawing.Point(288, 271)
        Me.KR3kryds.Name = "KR3kryds"
        Me.KR3kryds.Size = New System.Drawing.Size(38, 20)
        Me.KR3kryds.TabIndex = 528
        Me.KR3kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5lgmade.Location = New System.Drawing.Point(461, 143)
        Me.K5lgmade.Name = "K5lgmade"
        Me.K5lgmade.Size = New System.Drawing.Size(24, 20)
        Me.K5lgmade.TabIndex = 504
        Me.K5lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5lgatt.Location = New System.Drawing.Point(488, 143)
        Me.K5lgatt.Name = "K5lgatt"
        Me.K5lgatt.Size = New System.Drawing.Size(24, 20)
        Me.K5lgatt.TabIndex = 505
        Me.K5lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5midmade.Location = New System.Drawing.Point(374, 143)
        Me.K5midmade.Name = "K5midmade"
        Me.K5midmade.Size = New System.Drawing.Size(24, 20)
        Me.K5midmade.TabIndex = 502
        Me.K5midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5midatt.Location = New System.Drawing.Point(401, 143)
        Me.K5midatt.Name = "K5midatt"
        Me.K5midatt.Size = New System.Drawing.Size(24, 20)
        Me.K5midatt.TabIndex = 503
        Me.K5midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5notes.Location = New System.Drawing.Point(613, 143)
        Me.K5notes.Name = "K5notes"
        Me.K5notes.Size = New System.Drawing.Size(150, 20)
        Me.K5notes.TabIndex = 508
        Me.K5tb.Location = New System.Drawing.Point(578, 143)
        Me.K5tb.Name = "K5tb"
        Me.K5tb.Size = New System.Drawing.Size(28, 20)
        Me.K5tb.TabIndex = 507
        Me.K5tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5name.Enabled = False
        Me.K5name.Location = New System.Drawing.Point(23, 143)
        Me.K5name.Name = "K5name"
        Me.K5name.Size = New System.Drawing.Size(150, 20)
        Me.K5name.TabIndex = 497
        Me.K5shmade.Location = New System.Drawing.Point(288, 143)
        Me.K5shmade.Name = "K5shmade"
        Me.K5shmade.Size = New System.Drawing.Size(24, 20)
        Me.K5shmade.TabIndex = 500
        Me.K5shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5shatt.Location = New System.Drawing.Point(315, 143)
        Me.K5shatt.Name = "K5shatt"
        Me.K5shatt.Size = New System.Drawing.Size(24, 20)
        Me.K5shatt.TabIndex = 501
        Me.K5shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5lg.Location = New System.Drawing.Point(548, 143)
        Me.K5lg.Name = "K5lg"
        Me.K5lg.Size = New System.Drawing.Size(24, 20)
        Me.K5lg.TabIndex = 506
        Me.K5lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5p.Location = New System.Drawing.Point(178, 143)
        Me.K5p.Name = "K5p"
        Me.K5p.Size = New System.Drawing.Size(28, 20)
        Me.K5p.TabIndex = 498
        Me.K5p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K5pyds.Location = New System.Drawing.Point(210, 143)
        Me.K5pyds.Name = "K5pyds"
        Me.K5pyds.Size = New System.Drawing.Size(38, 20)
        Me.K5pyds.TabIndex = 499
        Me.K5pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4lgmade.Location = New System.Drawing.Point(461, 121)
        Me.K4lgmade.Name = "K4lgmade"
        Me.K4lgmade.Size = New System.Drawing.Size(24, 20)
        Me.K4lgmade.TabIndex = 491
        Me.K4lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4lgatt.Location = New System.Drawing.Point(488, 121)
        Me.K4lgatt.Name = "K4lgatt"
        Me.K4lgatt.Size = New System.Drawing.Size(24, 20)
        Me.K4lgatt.TabIndex = 492
        Me.K4lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4midmade.Location = New System.Drawing.Point(374, 121)
        Me.K4midmade.Name = "K4midmade"
        Me.K4midmade.Size = New System.Drawing.Size(24, 20)
        Me.K4midmade.TabIndex = 489
        Me.K4midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4midatt.Location = New System.Drawing.Point(401, 121)
        Me.K4midatt.Name = "K4midatt"
        Me.K4midatt.Size = New System.Drawing.Size(24, 20)
        Me.K4midatt.TabIndex = 490
        Me.K4midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4notes.Location = New System.Drawing.Point(613, 121)
        Me.K4notes.Name = "K4notes"
        Me.K4notes.Size = New System.Drawing.Size(150, 20)
        Me.K4notes.TabIndex = 495
        Me.K4tb.Location = New System.Drawing.Point(578, 121)
        Me.K4tb.Name = "K4tb"
        Me.K4tb.Size = New System.Drawing.Size(28, 20)
        Me.K4tb.TabIndex = 494
        Me.K4tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4name.Enabled = False
        Me.K4name.Location = New System.Drawing.Point(23, 121)
        Me.K4name.Name = "K4name"
        Me.K4name.Size = New System.Drawing.Size(150, 20)
        Me.K4name.TabIndex = 484
        Me.K4shmade.Location = New System.Drawing.Point(288, 121)
        Me.K4shmade.Name = "K4shmade"
        Me.K4shmade.Size = New System.Drawing.Size(24, 20)
        Me.K4shmade.TabIndex = 487
        Me.K4shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4shatt.Location = New System.Drawing.Point(315, 121)
        Me.K4shatt.Name = "K4shatt"
        Me.K4shatt.Size = New System.Drawing.Size(24, 20)
        Me.K4shatt.TabIndex = 488
        Me.K4shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4lg.Location = New System.Drawing.Point(548, 121)
        Me.K4lg.Name = "K4lg"
        Me.K4lg.Size = New System.Drawing.Size(24, 20)
        Me.K4lg.TabIndex = 493
        Me.K4lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4p.Location = New System.Drawing.Point(178, 121)
        Me.K4p.Name = "K4p"
        Me.K4p.Size = New System.Drawing.Size(28, 20)
        Me.K4p.TabIndex = 485
        Me.K4p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K4pyds.Location = New System.Drawing.Point(210, 121)
        Me.K4pyds.Name = "K4pyds"
        Me.K4pyds.Size = New System.Drawing.Size(38, 20)
        Me.K4pyds.TabIndex = 486
        Me.K4pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3lgmade.Location = New System.Drawing.Point(461, 99)
        Me.K3lgmade.Name = "K3lgmade"
        Me.K3lgmade.Size = New System.Drawing.Size(24, 20)
        Me.K3lgmade.TabIndex = 478
        Me.K3lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3lgatt.Location = New System.Drawing.Point(488, 99)
        Me.K3lgatt.Name = "K3lgatt"
        Me.K3lgatt.Size = New System.Drawing.Size(24, 20)
        Me.K3lgatt.TabIndex = 479
        Me.K3lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3midmade.Location = New System.Drawing.Point(374, 99)
        Me.K3midmade.Name = "K3midmade"
        Me.K3midmade.Size = New System.Drawing.Size(24, 20)
        Me.K3midmade.TabIndex = 476
        Me.K3midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3midatt.Location = New System.Drawing.Point(401, 99)
        Me.K3midatt.Name = "K3midatt"
        Me.K3midatt.Size = New System.Drawing.Size(24, 20)
        Me.K3midatt.TabIndex = 477
        Me.K3midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3notes.Location = New System.Drawing.Point(613, 99)
        Me.K3notes.Name = "K3notes"
        Me.K3notes.Size = New System.Drawing.Size(150, 20)
        Me.K3notes.TabIndex = 482
        Me.K3tb.Location = New System.Drawing.Point(578, 99)
        Me.K3tb.Name = "K3tb"
        Me.K3tb.Size = New System.Drawing.Size(28, 20)
        Me.K3tb.TabIndex = 481
        Me.K3tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3name.Enabled = False
        Me.K3name.Location = New System.Drawing.Point(23, 99)
        Me.K3name.Name = "K3name"
        Me.K3name.Size = New System.Drawing.Size(150, 20)
        Me.K3name.TabIndex = 471
        Me.K3shmade.Location = New System.Drawing.Point(288, 99)
        Me.K3shmade.Name = "K3shmade"
        Me.K3shmade.Size = New System.Drawing.Size(24, 20)
        Me.K3shmade.TabIndex = 474
        Me.K3shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3shatt.Location = New System.Drawing.Point(315, 99)
        Me.K3shatt.Name = "K3shatt"
        Me.K3shatt.Size = New System.Drawing.Size(24, 20)
        Me.K3shatt.TabIndex = 475
        Me.K3shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3lg.Location = New System.Drawing.Point(548, 99)
        Me.K3lg.Name = "K3lg"
        Me.K3lg.Size = New System.Drawing.Size(24, 20)
        Me.K3lg.TabIndex = 480
        Me.K3lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3p.Location = New System.Drawing.Point(178, 99)
        Me.K3p.Name = "K3p"
        Me.K3p.Size = New System.Drawing.Size(28, 20)
        Me.K3p.TabIndex = 472
        Me.K3p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K3pyds.Location = New System.Drawing.Point(210, 99)
        Me.K3pyds.Name = "K3pyds"
        Me.K3pyds.Size = New System.Drawing.Size(38, 20)
        Me.K3pyds.TabIndex = 473
        Me.K3pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2lgmade.Location = New System.Drawing.Point(461, 77)
        Me.K2lgmade.Name = "K2lgmade"
        Me.K2lgmade.Size = New System.Drawing.Size(24, 20)
        Me.K2lgmade.TabIndex = 465
        Me.K2lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2lgatt.Location = New System.Drawing.Point(488, 77)
        Me.K2lgatt.Name = "K2lgatt"
        Me.K2lgatt.Size = New System.Drawing.Size(24, 20)
        Me.K2lgatt.TabIndex = 466
        Me.K2lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2midmade.Location = New System.Drawing.Point(374, 77)
        Me.K2midmade.Name = "K2midmade"
    End Sub

End Class
