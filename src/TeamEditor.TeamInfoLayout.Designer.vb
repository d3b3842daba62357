Partial Class TeamEditor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Label4.TabIndex = 95
        Label4.Text = "Quarterbacks"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(28, 128)
        Label5.Name = "Label5"
        Label5.Size = New Size(103, 15)
        Label5.TabIndex = 96
        Label5.Text = "Running Backs"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(29, 52)
        Label7.Name = "Label7"
        Label7.Size = New Size(142, 15)
        Label7.TabIndex = 98
        Label7.Text = "K / P / KO Specialists"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = Color.LightBlue
        Label9.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label9.Location = New Point(36, 261)
        Label9.Name = "Label9"
        Label9.Size = New Size(96, 17)
        Label9.TabIndex = 100
        Label9.Text = "Head Coach"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label11.Location = New Point(29, 263)
        Label11.Name = "Label11"
        Label11.Size = New Size(142, 15)
        Label11.TabIndex = 102
        Label11.Text = "Kick / Punt Returners"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label12.Location = New Point(32, 185)
        Label12.Name = "Label12"
        Label12.Size = New Size(177, 15)
        Label12.TabIndex = 103
        Label12.Text = "Linebackers (all locations)"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New Font("Microsoft Sans Serif", 6.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label13.Location = New Point(32, 18)
        Label13.Name = "Label13"
        Label13.Size = New Size(157, 15)
        Label13.TabIndex = 104
        Label13.Text = "Defensive Backs (CB/S)"
        '
        'TabControl1
        '
        TabControl1.Anchor = AnchorStyles.Top
        TabControl1.Appearance = TabAppearance.FlatButtons
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(RBkr)
        TabControl1.Controls.Add(TabPage5)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Controls.Add(TabPage6)
        TabControl1.Location = New Point(-5, -1)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(1071, 550)
        TabControl1.TabIndex = 105
        '
        'TabPage1
        '
        TabPage1.BackColor = Color.LightSteelBlue
        TabPage1.Controls.Add(editornote)
        TabPage1.Controls.Add(LinkLabel1)
        TabPage1.Controls.Add(Label147)
        TabPage1.Controls.Add(Attendance)
        TabPage1.Controls.Add(Capacity)
        TabPage1.Controls.Add(Label146)
        TabPage1.Controls.Add(Label145)
        TabPage1.Controls.Add(PenPG)
        TabPage1.Controls.Add(Label142)
        TabPage1.Controls.Add(Check3rd)
        TabPage1.Controls.Add(Level)
        TabPage1.Controls.Add(Label118)
        TabPage1.Controls.Add(HhelmetPL)
        TabPage1.Controls.Add(VhelmetPL)
        TabPage1.Controls.Add(Flipper)
        TabPage1.Controls.Add(PreloadHelmet)
        TabPage1.Controls.Add(Button10)
        TabPage1.Controls.Add(Button9)
        TabPage1.Controls.Add(blitzstyle)
        TabPage1.Controls.Add(Label222)
        TabPage1.Controls.Add(TabControl2)
        TabPage1.Controls.Add(SeasonLength)
        TabPage1.Controls.Add(Label103)
        TabPage1.Controls.Add(windy)
        TabPage1.Controls.Add(CheckBox3)
        TabPage1.Controls.Add(Helmetwarning)
        TabPage1.Controls.Add(Label38)
        TabPage1.Controls.Add(Label37)
        TabPage1.Controls.Add(DECRedit)
        TabPage1.Controls.Add(NOVRedit)
        TabPage1.Controls.Add(OCTRedit)
        TabPage1.Controls.Add(SEPRedit)
        TabPage1.Controls.Add(AUGRedit)
        TabPage1.Controls.Add(JULRedit)
        TabPage1.Controls.Add(JUNRedit)
        TabPage1.Controls.Add(MAYRedit)
        TabPage1.Controls.Add(APRRedit)
        TabPage1.Controls.Add(MARRedit)
        TabPage1.Controls.Add(FEBRedit)
        TabPage1.Controls.Add(JANRedit)
        TabPage1.Controls.Add(DECTedit)
        TabPage1.Controls.Add(NOVTedit)
        TabPage1.Controls.Add(OCTTedit)
        TabPage1.Controls.Add(SEPTedit)
        TabPage1.Controls.Add(AUGTedit)
        TabPage1.Controls.Add(JULTedit)
        TabPage1.Controls.Add(JUNTedit)
        TabPage1.Controls.Add(MAYTedit)
        TabPage1.Controls.Add(APRTedit)
        TabPage1.Controls.Add(MARTedit)
        TabPage1.Controls.Add(FEBTedit)
        TabPage1.Controls.Add(JANTedit)
        TabPage1.Controls.Add(Label49)
        TabPage1.Controls.Add(DECR)
        TabPage1.Controls.Add(NOVR)
        TabPage1.Controls.Add(OCTR)
        TabPage1.Controls.Add(SEPR)
        TabPage1.Controls.Add(AUGR)
        TabPage1.Controls.Add(JULR)
        TabPage1.Controls.Add(JUNR)
        TabPage1.Controls.Add(MAYR)
        TabPage1.Controls.Add(APRR)
        TabPage1.Controls.Add(MARR)
        TabPage1.Controls.Add(FEBR)
        TabPage1.Controls.Add(JANR)
        TabPage1.Controls.Add(DECT)
        TabPage1.Controls.Add(NOVT)
        TabPage1.Controls.Add(OCTT)
        TabPage1.Controls.Add(SEPT)
        TabPage1.Controls.Add(AUGT)
        TabPage1.Controls.Add(JULT)
        TabPage1.Controls.Add(JUNT)
        TabPage1.Controls.Add(MAYT)
        TabPage1.Controls.Add(APRT)
        TabPage1.Controls.Add(MART)
        TabPage1.Controls.Add(FEBT)
        TabPage1.Controls.Add(JANT)
        TabPage1.Controls.Add(Label36)
        TabPage1.Controls.Add(Label35)
        TabPage1.Controls.Add(Label33)
        TabPage1.Controls.Add(Label32)
        TabPage1.Controls.Add(Label31)
        TabPage1.Controls.Add(citywrite)
        TabPage1.Controls.Add(Label30)
        TabPage1.Controls.Add(Label29)
        TabPage1.Controls.Add(isretractable)
        TabPage1.Controls.Add(isadome)
        TabPage1.Controls.Add(Stadiumnameload)
        TabPage1.Controls.Add(citynameload)
        TabPage1.Controls.Add(presetplacelist)
        TabPage1.Controls.Add(CheckBox2)
        TabPage1.Controls.Add(CheckBox1)
        TabPage1.Controls.Add(HomHelmLoad)
        TabPage1.Controls.Add(Vizhelmload)
        TabPage1.Controls.Add(Label28)
        TabPage1.Controls.Add(Label27)
        TabPage1.Controls.Add(defpstyle)
        TabPage1.Controls.Add(offpstyle)
        TabPage1.Controls.Add(Label18)
        TabPage1.Controls.Add(Label16)
        TabPage1.Controls.Add(PictureBox2)
        TabPage1.Controls.Add(PictureBox1)
        TabPage1.Controls.Add(Label20)
        TabPage1.Controls.Add(Label19)
        TabPage1.Controls.Add(TextBox59)
        TabPage1.Controls.Add(Label14)
        TabPage1.Controls.Add(Label9)
        TabPage1.Controls.Add(teamcolors)
        TabPage1.Controls.Add(Label3)
        TabPage1.Controls.Add(Coachname)
        TabPage1.Controls.Add(Label2)
        TabPage1.Controls.Add(Teamname)
        TabPage1.Controls.Add(Teamabb)
        TabPage1.Controls.Add(Label119)
        TabPage1.Controls.Add(Accent)
        TabPage1.Controls.Add(Label221)
        TabPage1.Location = New Point(4, 28)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New Padding(4)
        TabPage1.Size = New Size(1063, 518)
        TabPage1.TabIndex = 0
        TabPage1.Text = "     TEAM INFO     "
        '
        'editornote
        '
        editornote.AutoSize = True
        editornote.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        editornote.Location = New Point(464, 390)
        editornote.Name = "editornote"
        editornote.Size = New Size(312, 17)
        editornote.TabIndex = 569
        editornote.Text = "Use Stadium Editor to add to neutral sites"
        editornote.Visible = False
        '
        'SeasonLength
        '
        SeasonLength.DropDownStyle = ComboBoxStyle.DropDownList
        SeasonLength.Items.AddRange(New Object() {"18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4"})
        SeasonLength.Location = New Point(759, 28)
        SeasonLength.Name = "SeasonLength"
        SeasonLength.Size = New Size(57, 24)
        SeasonLength.TabIndex = 3
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label103.Location = New Point(699, 9)
        Label103.Name = "Label103"
        Label103.Size = New Size(181, 17)
        Label103.TabIndex = 484
        Label103.Text = "Season Length (games)"
        '
        'LinkLabel1
        '
        LinkLabel1.ActiveLinkColor = Color.Black
        LinkLabel1.AutoSize = True
        LinkLabel1.BackColor = Color.LightGoldenrodYellow
        LinkLabel1.DisabledLinkColor = Color.White
        LinkLabel1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LinkLabel1.ForeColor = Color.Black
        LinkLabel1.LinkColor = Color.Black
        LinkLabel1.Location = New Point(805, 487)
        LinkLabel1.Name = "LinkLabel1"
        LinkLabel1.Size = New Size(220, 17)
        LinkLabel1.TabIndex = 568
        LinkLabel1.TabStop = True
        LinkLabel1.Text = "https://www.weatherbase.com"
        LinkLabel1.VisitedLinkColor = Color.Black
        '
        'Label147
        '
        Label147.AutoSize = True
        Label147.BackColor = Color.LightGoldenrodYellow
        Label147.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label147.ForeColor = Color.Black
        Label147.Location = New Point(684, 487)
        Label147.Name = "Label147"
        Label147.Size = New Size(106, 17)
        Label147.TabIndex = 567
        Label147.Text = "Weather Info:"
        '
        'Attendance
        '
        Attendance.Location = New Point(932, 383)
        Attendance.MaxLength = 6
        Attendance.Name = "Attendance"
        Attendance.Size = New Size(112, 22)
        Attendance.TabIndex = 35
        Attendance.Text = "12000"
        Attendance.TextAlign = HorizontalAlignment.Center
        '
        'Capacity
        '
        Capacity.Location = New Point(796, 383)
        Capacity.MaxLength = 6
        Capacity.Name = "Capacity"
        Capacity.Size = New Size(112, 22)
        Capacity.TabIndex = 34
        Capacity.Text = "13000"
        Capacity.TextAlign = HorizontalAlignment.Center
        '
        'Label146
        '
        Label146.AutoSize = True
        Label146.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label146.Location = New Point(921, 362)
        Label146.Name = "Label146"
        Label146.Size = New Size(122, 17)
        Label146.TabIndex = 502
        Label146.Text = "Avg Attendance"
        '
        'Label145
        '
        Label145.AutoSize = True
        Label145.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label145.Location = New Point(783, 362)
        Label145.Name = "Label145"
        Label145.Size = New Size(133, 17)
        Label145.TabIndex = 501
        Label145.Text = "Stadium Capacity"
        '
        'PenPG
        '
        PenPG.DropDownStyle = ComboBoxStyle.DropDownList
        PenPG.Items.AddRange(New Object() {"14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        PenPG.Location = New Point(821, 76)
        PenPG.Name = "PenPG"
        PenPG.Size = New Size(57, 24)
        PenPG.TabIndex = 5
        '
        'Label142
        '
        Label142.AutoSize = True
        Label142.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label142.Location = New Point(728, 57)
        Label142.Name = "Label142"
        Label142.Size = New Size(240, 17)
        Label142.TabIndex = 499
        Label142.Text = "Penalties committed/game (avg)"
        '
        'Check3rd
        '
        Check3rd.AutoSize = True
        Check3rd.Checked = True
        Check3rd.CheckState = CheckState.Checked
        Check3rd.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Check3rd.Location = New Point(387, 238)
        Check3rd.Name = "Check3rd"
        Check3rd.Size = New Size(121, 21)
        Check3rd.TabIndex = 19
        Check3rd.Text = "Third Jersey"
        Check3rd.UseVisualStyleBackColor = True
        '
        'Level
        '
        Level.DropDownStyle = ComboBoxStyle.DropDownList
        Level.Items.AddRange(New Object() {"High Pro", "Low Pro", "Semi-Pro", "College"})
        Level.Location = New Point(885, 28)
        Level.Name = "Level"
        Level.Size = New Size(152, 24)
        Level.TabIndex = 4
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label118.Location = New Point(904, 9)
        Label118.Name = "Label118"
        Label118.Size = New Size(106, 17)
        Label118.TabIndex = 496
        Label118.Text = "League Level"
        '
        'HhelmetPL
        '
        HhelmetPL.DropDownStyle = ComboBoxStyle.DropDownList
        HhelmetPL.Items.AddRange(New Object() {"Aqua", "Arizona 1", "Atlanta 1", "Atlanta 2", "Atlanta 3", "Baltimore 1", "Blue", "Buffalo 1", "Buffalo 2", "Carolina 1", "Chicago 1", "Cincinnati 1", "Cleveland 1", "Cleveland 2", "Dallas 1", "Dallas 2", "Denver 1", "Denver 2", "Detroit 1", "Gold", "Green", "Green Bay 1", "Houston 1", "Houston 2", "Houston 3", "Indianapolis 1", "Jacksonville 1", "Jacksonville 2", "Kansas City 1", "Las Vegas 1", "Los Angeles C1", "Los Angeles C2", "Los Angeles R1", "Los Angeles R2", "Maroon", "Miami 1", "Miami 2", "Minnesota 1", "Minnesota 2", "New England 1", "New England 2", "New Orleans 1", "New Orleans 2", "New York G1", "New York J1", "New York J2", "New York J3", "Orange", "Philadelphia 1", "Philadelphia 2", "Pink", "Pittsburgh 1", "Purple", "Red", "San Diego 1", "San Francisco 1", "Seattle 1", "Seattle 2", "Seattle 3", "Silver", "Tampa Bay 1", "Tampa Bay 2", "Tampa Bay 3", "Tennessee 1", "Tennessee 2", "Washington 1", "White", "Yellow"})
        HhelmetPL.Location = New Point(865, 303)
        HhelmetPL.Name = "HhelmetPL"
        HhelmetPL.Size = New Size(152, 24)
        HhelmetPL.TabIndex = 29
        HhelmetPL.Visible = False
        '
        'VhelmetPL
        '
        VhelmetPL.DropDownStyle = ComboBoxStyle.DropDownList
        VhelmetPL.Items.AddRange(New Object() {"Aqua", "Arizona 1", "Atlanta 1", "Atlanta 2", "Atlanta 3", "Baltimore 1", "Blue", "Buffalo 1", "Buffalo 2", "Carolina 1", "Chicago 1", "Cincinnati 1", "Cleveland 1", "Cleveland 2", "Dallas 1", "Dallas 2", "Denver 1", "Denver 2", "Detroit 1", "Gold", "Green", "Green Bay 1", "Houston 1", "Houston 2", "Houston 3", "Indianapolis 1", "Jacksonville 1", "Jacksonville 2", "Kansas City 1", "Las Vegas 1", "Los Angeles C1", "Los Angeles C2", "Los Angeles R1", "Los Angeles R2", "Maroon", "Miami 1", "Miami 2", "Minnesota 1", "Minnesota 2", "New England 1", "New England 2", "New Orleans 1", "New Orleans 2", "New York G1", "New York J1", "New York J2", "New York J3", "Orange", "Philadelphia 1", "Philadelphia 2", "Pink", "Pittsburgh 1", "Purple", "Red", "San Diego 1", "San Francisco 1", "Seattle 1", "Seattle 2", "Seattle 3", "Silver", "Tampa Bay 1", "Tampa Bay 2", "Tampa Bay 3", "Tennessee 1", "Tennessee 2", "Washington 1", "White", "Yellow"})
        VhelmetPL.Location = New Point(668, 303)
        VhelmetPL.Name = "VhelmetPL"
        VhelmetPL.Size = New Size(152, 24)
        VhelmetPL.TabIndex = 28
        '
        'Flipper
        '
        Flipper.DropDownStyle = ComboBoxStyle.DropDownList
        Flipper.Items.AddRange(New Object() {"Flip R to H", "Flip H to R", "No Flip"})
        Flipper.Location = New Point(864, 274)
        Flipper.Name = "Flipper"
        Flipper.Size = New Size(152, 24)
        Flipper.TabIndex = 27
        '
        'PreloadHelmet
        '
        PreloadHelmet.AutoSize = True
        PreloadHelmet.Checked = True
        PreloadHelmet.CheckState = CheckState.Checked
        PreloadHelmet.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        PreloadHelmet.Location = New Point(647, 277)
        PreloadHelmet.Name = "PreloadHelmet"
        PreloadHelmet.Size = New Size(206, 21)
        PreloadHelmet.TabIndex = 26
        PreloadHelmet.Text = "Use Pre-loaded Helmets"
        PreloadHelmet.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Button10.Location = New Point(165, 311)
        Button10.Name = "Button10"
        Button10.Size = New Size(121, 28)
        Button10.TabIndex = 25
        Button10.Text = "Random Styles"
        Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Button9.Location = New Point(40, 311)
        Button9.Name = "Button9"
        Button9.Size = New Size(121, 28)
        Button9.TabIndex = 24
        Button9.Text = "Random Name"
        Button9.UseVisualStyleBackColor = True
        '
        'blitzstyle
        '
        blitzstyle.DropDownStyle = ComboBoxStyle.DropDownList
        blitzstyle.ItemHeight = 16
        blitzstyle.Items.AddRange(New Object() {"High (Greater than 5:1 SK:IN ratio)", "Average (3:1 to 5:1 SK:IN ratio)", "Low (Less than 3:1 SK:IN ratio"})
        blitzstyle.Location = New Point(315, 324)
        blitzstyle.Name = "blitzstyle"
        blitzstyle.Size = New Size(260, 24)
        blitzstyle.TabIndex = 23
        '
        'Label222
        '
        Label222.AutoSize = True
        Label222.BackColor = Color.LightBlue
        Label222.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label222.Location = New Point(384, 305)
        Label222.Name = "Label222"
        Label222.Size = New Size(120, 17)
        Label222.TabIndex = 490
        Label222.Text = "Blitz Frequency"
        '
        'TabControl2
        '
        TabControl2.Controls.Add(TabPage7)
        TabControl2.Controls.Add(TabPage8)
        TabControl2.Controls.Add(TabPage9)
        TabControl2.Controls.Add(TabPage10)
        TabControl2.Location = New Point(35, 112)
        TabControl2.Name = "TabControl2"
        TabControl2.Padding = New Point(16, 3)
        TabControl2.SelectedIndex = 0
        TabControl2.Size = New Size(583, 123)
        TabControl2.TabIndex = 486
        '
        'TabPage7
        '
        TabPage7.BackColor = Color.LightSteelBlue
        TabPage7.Controls.Add(AccentButton)
        TabPage7.Controls.Add(Label141)
        TabPage7.Controls.Add(accentR)
        TabPage7.Controls.Add(accentG)
        TabPage7.Controls.Add(accentB)
        TabPage7.Controls.Add(Button2)
        TabPage7.Controls.Add(namebackchange)
        TabPage7.Controls.Add(Label1)
        TabPage7.Controls.Add(nameforeR)
        TabPage7.Controls.Add(nameforeG)
        TabPage7.Controls.Add(nameforeB)
        TabPage7.Controls.Add(Label22)
        TabPage7.Controls.Add(namebackR)
        TabPage7.Controls.Add(namebackG)
        TabPage7.Controls.Add(namebackB)
        TabPage7.Location = New Point(4, 25)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New Padding(4)
        TabPage7.Size = New Size(575, 94)
        TabPage7.TabIndex = 0
        TabPage7.Text = "TEAM COLORS"
        '
        'AccentButton
        '
        AccentButton.Location = New Point(23, 11)
        AccentButton.Name = "AccentButton"
        AccentButton.Size = New Size(135, 28)
        AccentButton.TabIndex = 6
        AccentButton.Text = "Accent Color"
        AccentButton.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Label141.AutoSize = True
        Label141.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label141.Location = New Point(40, 42)
        Label141.Name = "Label141"
        Label141.Size = New Size(96, 17)
        Label141.TabIndex = 226
        Label141.Text = "R     G      B"
        '
        'accentR
        '
        accentR.Location = New Point(33, 58)
        accentR.MaxLength = 3
        accentR.Name = "accentR"
        accentR.Size = New Size(32, 22)
        accentR.TabIndex = 7
        accentR.Text = "0"
        accentR.TextAlign = HorizontalAlignment.Center
        '
        'accentG
        '
        accentG.Location = New Point(75, 58)
        accentG.MaxLength = 3
        accentG.Name = "accentG"
        accentG.Size = New Size(32, 22)
        accentG.TabIndex = 8
        accentG.Text = "153"
        accentG.TextAlign = HorizontalAlignment.Center
        '
        'accentB
        '
        accentB.Location = New Point(117, 58)
        accentB.MaxLength = 3
        accentB.Name = "accentB"
        accentB.Size = New Size(32, 22)
        accentB.TabIndex = 9
        accentB.Text = "153"
        accentB.TextAlign = HorizontalAlignment.Center
        '
        'Button2
        '
        Button2.Location = New Point(209, 11)
        Button2.Name = "Button2"
        Button2.Size = New Size(135, 28)
        Button2.TabIndex = 10
        Button2.Text = "Text color"
        Button2.UseVisualStyleBackColor = True
        '
        'namebackchange
        '
        namebackchange.Location = New Point(393, 11)
        namebackchange.Name = "namebackchange"
        namebackchange.Size = New Size(155, 28)
        namebackchange.TabIndex = 14
        namebackchange.Text = "Background color"
        namebackchange.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(227, 42)
        Label1.Name = "Label1"
        Label1.Size = New Size(96, 17)
        Label1.TabIndex = 217
        Label1.Text = "R     G      B"
        '
        'nameforeR
        '
        nameforeR.Location = New Point(220, 58)
        nameforeR.MaxLength = 3
        nameforeR.Name = "nameforeR"
        nameforeR.Size = New Size(32, 22)
        nameforeR.TabIndex = 11
        nameforeR.Text = "255"
        nameforeR.TextAlign = HorizontalAlignment.Center
        '
        'nameforeG
        '
        nameforeG.Location = New Point(261, 58)
        nameforeG.MaxLength = 3
        nameforeG.Name = "nameforeG"
        nameforeG.Size = New Size(32, 22)
        nameforeG.TabIndex = 12
        nameforeG.Text = "255"
        nameforeG.TextAlign = HorizontalAlignment.Center
        '
        'nameforeB
        '
        nameforeB.Location = New Point(304, 58)
        nameforeB.MaxLength = 3
        nameforeB.Name = "nameforeB"
        nameforeB.Size = New Size(32, 22)
        nameforeB.TabIndex = 13
        nameforeB.Text = "255"
        nameforeB.TextAlign = HorizontalAlignment.Center
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label22.Location = New Point(417, 42)
        Label22.Name = "Label22"
        Label22.Size = New Size(96, 17)
        Label22.TabIndex = 221
        Label22.Text = "R     G      B"
        '
        'namebackR
        '
        namebackR.Location = New Point(411, 58)
        namebackR.MaxLength = 3
        namebackR.Name = "namebackR"
        namebackR.Size = New Size(32, 22)
        namebackR.TabIndex = 15
        namebackR.Text = "0"
        namebackR.TextAlign = HorizontalAlignment.Center
        '
        'namebackG
        '
        namebackG.Location = New Point(452, 58)
        namebackG.MaxLength = 3
        namebackG.Name = "namebackG"
        namebackG.Size = New Size(32, 22)
        namebackG.TabIndex = 16
        namebackG.Text = "0"
        namebackG.TextAlign = HorizontalAlignment.Center
        '
        'namebackB
        '
        namebackB.Location = New Point(495, 58)
        namebackB.MaxLength = 3
        namebackB.Name = "namebackB"
        namebackB.Size = New Size(32, 22)
        namebackB.TabIndex = 17
        namebackB.Text = "0"
        namebackB.TextAlign = HorizontalAlignment.Center
        '
        'TabPage8
        '
        TabPage8.BackColor = Color.LightSteelBlue
        TabPage8.Controls.Add(Label15)
        TabPage8.Controls.Add(roadplayer)
        TabPage8.Controls.Add(Roadieback)
        TabPage8.Controls.Add(Roadiefore)
        TabPage8.Controls.Add(Label24)
        TabPage8.Controls.Add(roadforer)
        TabPage8.Controls.Add(roadforeg)
        TabPage8.Controls.Add(roadforeb)
        TabPage8.Controls.Add(Label23)
        TabPage8.Controls.Add(roadbackr)
        TabPage8.Controls.Add(roadbackg)
        TabPage8.Controls.Add(roadbackb)
        TabPage8.Location = New Point(4, 25)
        TabPage8.Name = "TabPage8"
        TabPage8.Padding = New Padding(4)
        TabPage8.Size = New Size(575, 94)
        TabPage8.TabIndex = 1
        TabPage8.Text = "LIGHT JERSEY"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label15.Location = New Point(16, 4)
        Label15.Name = "Label15"
        Label15.Size = New Size(155, 17)
        Label15.TabIndex = 103
        Label15.Text = "Road Uniform (light)"
        '
        'roadplayer
        '
        roadplayer.BackColor = Color.White
        roadplayer.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        roadplayer.ForeColor = Color.Black
        roadplayer.Location = New Point(11, 25)
        roadplayer.Name = "roadplayer"
        roadplayer.Size = New Size(239, 33)
        roadplayer.TabIndex = 102
        roadplayer.Text = "Player Name"
        roadplayer.TextAlign = ContentAlignment.MiddleCenter
        '
        'Roadieback
        '
        Roadieback.Location = New Point(409, 11)
        Roadieback.Name = "Roadieback"
        Roadieback.Size = New Size(155, 28)
        Roadieback.TabIndex = 8
        Roadieback.Text = "Background Color"
        Roadieback.UseVisualStyleBackColor = True
        '
        'Roadiefore
        '
        Roadiefore.Location = New Point(269, 11)
        Roadiefore.Name = "Roadiefore"
        Roadiefore.Size = New Size(135, 28)
        Roadiefore.TabIndex = 7
        Roadiefore.Text = "Text Color"
        Roadiefore.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label24.Location = New Point(287, 42)
        Label24.Name = "Label24"
        Label24.Size = New Size(96, 17)
        Label24.TabIndex = 227
        Label24.Text = "R     G      B"
        '
        'roadforer
        '
        roadforer.Location = New Point(280, 58)
        roadforer.MaxLength = 3
        roadforer.Name = "roadforer"
        roadforer.Size = New Size(32, 22)
        roadforer.TabIndex = 228
        roadforer.Text = "0"
        roadforer.TextAlign = HorizontalAlignment.Center
        '
        'roadforeg
        '
        roadforeg.Location = New Point(321, 58)
        roadforeg.MaxLength = 3
        roadforeg.Name = "roadforeg"
        roadforeg.Size = New Size(32, 22)
        roadforeg.TabIndex = 229
        roadforeg.Text = "0"
        roadforeg.TextAlign = HorizontalAlignment.Center
        '
        'roadforeb
        '
        roadforeb.Location = New Point(364, 58)
        roadforeb.MaxLength = 3
        roadforeb.Name = "roadforeb"
        roadforeb.Size = New Size(32, 22)
        roadforeb.TabIndex = 230
        roadforeb.Text = "0"
        roadforeb.TextAlign = HorizontalAlignment.Center
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label23.Location = New Point(433, 42)
        Label23.Name = "Label23"
        Label23.Size = New Size(96, 17)
        Label23.TabIndex = 231
        Label23.Text = "R     G      B"
        '
        'roadbackr
        '
        roadbackr.TextAlign = HorizontalAlignment.Center
        roadbackr.Location = New Point(427, 58)
        roadbackr.MaxLength = 3
        roadbackr.Name = "roadbackr"
        roadbackr.Size = New Size(32, 22)
        roadbackr.TabIndex = 232
        roadbackr.Text = "255"
        '
        'roadbackg
        '
        roadbackg.Location = New Point(468, 58)
        roadbackg.MaxLength = 3
        roadbackg.Name = "roadbackg"
        roadbackg.Size = New Size(32, 22)
        roadbackg.TabIndex = 233
        roadbackg.Text = "255"
        roadbackg.TextAlign = HorizontalAlignment.Center
        '
        'roadbackb
        '
        roadbackb.Location = New Point(511, 58)
        roadbackb.MaxLength = 3
        roadbackb.Name = "roadbackb"
        roadbackb.Size = New Size(32, 22)
        roadbackb.TabIndex = 234
        roadbackb.Text = "255"
        roadbackb.TextAlign = HorizontalAlignment.Center
        '
        'TabPage9
        '
        TabPage9.BackColor = Color.LightSteelBlue
        TabPage9.Controls.Add(Homieback)
        TabPage9.Controls.Add(homeplayer)
        TabPage9.Controls.Add(Label17)
        TabPage9.Controls.Add(Homiefore)
        TabPage9.Controls.Add(Label26)
        TabPage9.Controls.Add(Label25)
        TabPage9.Controls.Add(Button6)
        TabPage9.Controls.Add(Homeforeb)
        TabPage9.Controls.Add(Homeforer)
        TabPage9.Controls.Add(Homeforeg)
        TabPage9.Controls.Add(Homebackr)
        TabPage9.Controls.Add(Homebackg)
        TabPage9.Controls.Add(Homebackb)
        TabPage9.Location = New Point(4, 25)
        TabPage9.Name = "TabPage9"
        TabPage9.Padding = New Padding(4)
        TabPage9.Size = New Size(575, 94)
        TabPage9.TabIndex = 2
        TabPage9.Text = "DARK JERSEY"
        '
        'Homieback
        '
        Homieback.Location = New Point(409, 11)
        Homieback.Name = "Homieback"
        Homieback.Size = New Size(155, 28)
        Homieback.TabIndex = 6
        Homieback.Text = "Background Color"
        Homieback.UseVisualStyleBackColor = True
        '
        'homeplayer
        '
        homeplayer.BackColor = Color.Black
        homeplayer.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        homeplayer.ForeColor = Color.White
        homeplayer.Location = New Point(11, 25)
        homeplayer.Name = "homeplayer"
        homeplayer.Size = New Size(239, 33)
        homeplayer.TabIndex = 104
        homeplayer.Text = "Player Name"
        homeplayer.TextAlign = ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label17.Location = New Point(16, 4)
        Label17.Name = "Label17"
        Label17.Size = New Size(159, 17)
        Label17.TabIndex = 105
        Label17.Text = "Home Uniform (dark)"
        '
        'Homiefore
        '
        Homiefore.Location = New Point(269, 11)
        Homiefore.Name = "Homiefore"
        Homiefore.Size = New Size(135, 28)
        Homiefore.TabIndex = 5
        Homiefore.Text = "Text Color"
        Homiefore.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label26.Location = New Point(287, 42)
        Label26.Name = "Label26"
        Label26.Size = New Size(96, 17)
        Label26.TabIndex = 237
        Label26.Text = "R     G      B"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label25.Location = New Point(433, 42)
        Label25.Name = "Label25"
        Label25.Size = New Size(96, 17)
        Label25.TabIndex = 241
        Label25.Text = "R     G      B"
        '
        'Button6
        '
        Button6.Location = New Point(37, 59)
        Button6.Name = "Button6"
        Button6.Size = New Size(191, 28)
        Button6.TabIndex = 385
        Button6.Text = "Copy from team colors"
        Button6.UseVisualStyleBackColor = True
        '
        'Homeforeb
        '
        Homeforeb.Location = New Point(364, 58)
        Homeforeb.MaxLength = 3
        Homeforeb.Name = "Homeforeb"
        Homeforeb.Size = New Size(32, 22)
        Homeforeb.TabIndex = 240
        Homeforeb.Text = "255"
        Homeforeb.TextAlign = HorizontalAlignment.Center
        '
        'Homeforer
        '
        Homeforer.Location = New Point(280, 58)
        Homeforer.MaxLength = 3
        Homeforer.Name = "Homeforer"
        Homeforer.Size = New Size(32, 22)
        Homeforer.TabIndex = 238
        Homeforer.Text = "255"
        Homeforer.TextAlign = HorizontalAlignment.Center
        '
        'Homeforeg
        '
        Homeforeg.Location = New Point(321, 58)
        Homeforeg.MaxLength = 3
        Homeforeg.Name = "Homeforeg"
        Homeforeg.Size = New Size(32, 22)
        Homeforeg.TabIndex = 239
        Homeforeg.Text = "255"
        Homeforeg.TextAlign = HorizontalAlignment.Center
        '
        'Homebackr
        '
        Homebackr.Location = New Point(427, 58)
        Homebackr.MaxLength = 3
        Homebackr.Name = "Homebackr"
        Homebackr.Size = New Size(32, 22)
        Homebackr.TabIndex = 242
        Homebackr.Text = "0"
        Homebackr.TextAlign = HorizontalAlignment.Center
        '
        'Homebackg
        '
        Homebackg.Location = New Point(468, 58)
        Homebackg.MaxLength = 3
        Homebackg.Name = "Homebackg"
        Homebackg.Size = New Size(32, 22)
        Homebackg.TabIndex = 243
        Homebackg.Text = "0"
        Homebackg.TextAlign = HorizontalAlignment.Center
        '
        'Homebackb
        '
        Homebackb.Location = New Point(511, 58)
        Homebackb.MaxLength = 3
        Homebackb.Name = "Homebackb"
        Homebackb.Size = New Size(32, 22)
        Homebackb.TabIndex = 244
        Homebackb.Text = "0"
        Homebackb.TextAlign = HorizontalAlignment.Center
        '
        'TabPage10
        '
        TabPage10.BackColor = Color.LightSteelBlue
        TabPage10.Controls.Add(Label39)
        TabPage10.Controls.Add(thirdplayer)
        TabPage10.Controls.Add(ThirdBack)
        TabPage10.Controls.Add(ThirdFore)
        TabPage10.Controls.Add(Label143)
        TabPage10.Controls.Add(thirdforer)
        TabPage10.Controls.Add(thirdforeG)
        TabPage10.Controls.Add(ThirdforeB)
        TabPage10.Controls.Add(Label144)
        TabPage10.Controls.Add(ThirdbackR)
        TabPage10.Controls.Add(ThirdbackG)
        TabPage10.Controls.Add(ThirdbackB)
        TabPage10.Location = New Point(4, 25)
        TabPage10.Name = "TabPage10"
        TabPage10.Padding = New Padding(4)
        TabPage10.Size = New Size(575, 94)
        TabPage10.TabIndex = 3
        TabPage10.Text = "THIRD JERSEY"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label39.Location = New Point(13, 6)
        Label39.Name = "Label39"
        Label39.Size = New Size(107, 17)
        Label39.TabIndex = 238
        Label39.Text = "Third Uniform"
        '
        'thirdplayer
        '
        thirdplayer.BackColor = Color.FromArgb(CType(CByte(0), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        thirdplayer.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        thirdplayer.ForeColor = Color.Black
        thirdplayer.Location = New Point(11, 25)
        thirdplayer.Name = "thirdplayer"
        thirdplayer.Size = New Size(239, 33)
        thirdplayer.TabIndex = 237
        thirdplayer.Text = "Player Name"
        thirdplayer.TextAlign = ContentAlignment.MiddleCenter
        '
        'ThirdBack
        '
        ThirdBack.Location = New Point(409, 11)
        ThirdBack.Name = "ThirdBack"
        ThirdBack.Size = New Size(155, 28)
        ThirdBack.TabIndex = 236
        ThirdBack.Text = "Background Color"
        ThirdBack.UseVisualStyleBackColor = True
        '
        'ThirdFore
        '
        ThirdFore.Location = New Point(269, 11)
        ThirdFore.Name = "ThirdFore"
        ThirdFore.Size = New Size(135, 28)
        ThirdFore.TabIndex = 235
        ThirdFore.Text = "Text Color"
        ThirdFore.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Label143.AutoSize = True
        Label143.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label143.Location = New Point(287, 42)
        Label143.Name = "Label143"
        Label143.Size = New Size(96, 17)
        Label143.TabIndex = 239
        Label143.Text = "R     G      B"
        '
        'thirdforer
        '
        thirdforer.Location = New Point(280, 58)
        thirdforer.MaxLength = 3
        thirdforer.Name = "thirdforer"
        thirdforer.Size = New Size(32, 22)
        thirdforer.TabIndex = 240
        thirdforer.Text = "0"
        thirdforer.TextAlign = HorizontalAlignment.Center
        '
        'thirdforeG
        '
        thirdforeG.Location = New Point(321, 58)
        thirdforeG.MaxLength = 3
        thirdforeG.Name = "thirdforeG"
        thirdforeG.Size = New Size(32, 22)
        thirdforeG.TabIndex = 241
        thirdforeG.Text = "0"
        thirdforeG.TextAlign = HorizontalAlignment.Center
        '
        'ThirdforeB
        '
        ThirdforeB.Location = New Point(364, 58)
        ThirdforeB.MaxLength = 3
        ThirdforeB.Name = "ThirdforeB"
        ThirdforeB.Size = New Size(32, 22)
        ThirdforeB.TabIndex = 242
        ThirdforeB.Text = "0"
        ThirdforeB.TextAlign = HorizontalAlignment.Center
        '
        'Label144
        '
        Label144.AutoSize = True
        Label144.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label144.Location = New Point(433, 42)
        Label144.Name = "Label144"
        Label144.Size = New Size(96, 17)
        Label144.TabIndex = 243
        Label144.Text = "R     G      B"
        '
        'ThirdbackR
        '
        ThirdbackR.Location = New Point(427, 58)
        ThirdbackR.MaxLength = 3
        ThirdbackR.Name = "ThirdbackR"
        ThirdbackR.Size = New Size(32, 22)
        ThirdbackR.TabIndex = 244
        ThirdbackR.Text = "0"
        ThirdbackR.TextAlign = HorizontalAlignment.Center
        '
        'ThirdbackG
        '
        ThirdbackG.Location = New Point(468, 58)
        ThirdbackG.MaxLength = 3
        ThirdbackG.Name = "ThirdbackG"
        ThirdbackG.Size = New Size(32, 22)
        ThirdbackG.TabIndex = 245
        ThirdbackG.Text = "153"
        ThirdbackG.TextAlign = HorizontalAlignment.Center
        '
        'ThirdbackB
        '
        ThirdbackB.Location = New Point(511, 58)
        ThirdbackB.MaxLength = 3
        ThirdbackB.Name = "ThirdbackB"
        ThirdbackB.Size = New Size(32, 22)
        ThirdbackB.TabIndex = 246
        ThirdbackB.Text = "153"
        ThirdbackB.TextAlign = HorizontalAlignment.Center
        '
        'windy
        '
        windy.AutoSize = True
        windy.BackColor = Color.LightGoldenrodYellow
        windy.Enabled = False
        windy.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        windy.Location = New Point(569, 486)
        windy.Name = "windy"
        windy.Size = New Size(74, 21)
        windy.TabIndex = 60
        windy.Text = "Windy"
        windy.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CheckBox3.Location = New Point(131, 238)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New Size(237, 21)
        CheckBox3.TabIndex = 18
        CheckBox3.Text = "Cowboys rule (light at home)"
        CheckBox3.UseVisualStyleBackColor = True
        '
        'Helmetwarning
        '
        Helmetwarning.AutoSize = True
        Helmetwarning.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Helmetwarning.ForeColor = Color.Red
        Helmetwarning.Location = New Point(627, 331)
        Helmetwarning.Name = "Helmetwarning"
        Helmetwarning.Size = New Size(408, 17)
        Helmetwarning.TabIndex = 475
        Helmetwarning.Text = "Helmet images MUST be in same directory as team file!"
        Helmetwarning.Visible = False
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label38.Location = New Point(881, 121)
        Label38.Name = "Label38"
        Label38.Size = New Size(116, 17)
        Label38.TabIndex = 474
        Label38.Text = "(facemask left)"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label37.Location = New Point(684, 119)
        Label37.Name = "Label37"
        Label37.Size = New Size(126, 17)
        Label37.TabIndex = 473
        Label37.Text = "(facemask right)"
        '
        'DECRedit
        '
        DECRedit.Location = New Point(997, 459)
        DECRedit.MaxLength = 3
        DECRedit.Name = "DECRedit"
        DECRedit.Size = New Size(32, 22)
        DECRedit.TabIndex = 59
        DECRedit.Text = "0"
        DECRedit.TextAlign = HorizontalAlignment.Center
        DECRedit.Visible = False
        '
        'NOVRedit
        '
        NOVRedit.Location = New Point(955, 459)
        NOVRedit.MaxLength = 3
        NOVRedit.Name = "NOVRedit"
        NOVRedit.Size = New Size(32, 22)
        NOVRedit.TabIndex = 58
        NOVRedit.Text = "0"
        NOVRedit.TextAlign = HorizontalAlignment.Center
        NOVRedit.Visible = False
        '
        'OCTRedit
        '
        OCTRedit.Location = New Point(908, 459)
        OCTRedit.MaxLength = 3
        OCTRedit.Name = "OCTRedit"
        OCTRedit.Size = New Size(32, 22)
        OCTRedit.TabIndex = 57
        OCTRedit.Text = "0"
        OCTRedit.TextAlign = HorizontalAlignment.Center
        OCTRedit.Visible = False
        '
        'SEPRedit
        '
        SEPRedit.Location = New Point(865, 459)
        SEPRedit.MaxLength = 3
        SEPRedit.Name = "SEPRedit"
        SEPRedit.Size = New Size(32, 22)
        SEPRedit.TabIndex = 56
        SEPRedit.Text = "0"
        SEPRedit.TextAlign = HorizontalAlignment.Center
        SEPRedit.Visible = False
        '
        'AUGRedit
        '
        AUGRedit.Location = New Point(821, 459)
        AUGRedit.MaxLength = 3
        AUGRedit.Name = "AUGRedit"
        AUGRedit.Size = New Size(32, 22)
        AUGRedit.TabIndex = 55
        AUGRedit.Text = "0"
        AUGRedit.TextAlign = HorizontalAlignment.Center
        AUGRedit.Visible = False
        '
        'JULRedit
        '
        JULRedit.Location = New Point(780, 459)
        JULRedit.MaxLength = 3
    End Sub

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog3 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog4 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog5 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog6 As System.Windows.Forms.ColorDialog
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents RBkr As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents namebackchange As System.Windows.Forms.Button
    Friend WithEvents nameforeR As System.Windows.Forms.TextBox
    Friend WithEvents nameforeG As System.Windows.Forms.TextBox
    Friend WithEvents nameforeB As System.Windows.Forms.TextBox
    Friend WithEvents namebackR As System.Windows.Forms.TextBox
    Friend WithEvents namebackG As System.Windows.Forms.TextBox
    Friend WithEvents namebackB As System.Windows.Forms.TextBox
    Friend WithEvents Homebackr As System.Windows.Forms.TextBox
    Friend WithEvents Homebackg As System.Windows.Forms.TextBox
    Friend WithEvents Homebackb As System.Windows.Forms.TextBox
    Friend WithEvents roadbackr As System.Windows.Forms.TextBox
    Friend WithEvents roadbackg As System.Windows.Forms.TextBox
    Friend WithEvents roadbackb As System.Windows.Forms.TextBox
    Friend WithEvents Homieback As System.Windows.Forms.Button
    Friend WithEvents Homiefore As System.Windows.Forms.Button
    Friend WithEvents Roadieback As System.Windows.Forms.Button
    Friend WithEvents Roadiefore As System.Windows.Forms.Button
    Friend WithEvents homeplayer As System.Windows.Forms.Label
End Class
