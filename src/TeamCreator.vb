Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.DLstarter4 = New System.Windows.Forms.Label()
        Me.DLstarter3 = New System.Windows.Forms.Label()
        Me.DLstarter2 = New System.Windows.Forms.Label()
        Me.DLstarter1 = New System.Windows.Forms.Label()
        Me.LBstarter4 = New System.Windows.Forms.Label()
        Me.LBstarter3 = New System.Windows.Forms.Label()
        Me.LBstarter2 = New System.Windows.Forms.Label()
        Me.LBstarter1 = New System.Windows.Forms.Label()
        Me.DBstarter4 = New System.Windows.Forms.Label()
        Me.DBstarter3 = New System.Windows.Forms.Label()
        Me.DBstarter2 = New System.Windows.Forms.Label()
        Me.DBstarter1 = New System.Windows.Forms.Label()
        Me.OLstarter5 = New System.Windows.Forms.Label()
        Me.OLstarter4 = New System.Windows.Forms.Label()
        Me.OLstarter3 = New System.Windows.Forms.Label()
        Me.OLstarter2 = New System.Windows.Forms.Label()
        Me.OLstarter1 = New System.Windows.Forms.Label()
        Me.WRstarter3 = New System.Windows.Forms.Label()
        Me.WRstarter2 = New System.Windows.Forms.Label()
        Me.WRstarter1 = New System.Windows.Forms.Label()
        Me.RBstarter2 = New System.Windows.Forms.Label()
        Me.RBstarter1 = New System.Windows.Forms.Label()
        Me.QBstarter1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ColorDialog3 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog4 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog5 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog6 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ColorDialog7 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog8 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog9 = New System.Windows.Forms.ColorDialog()
        Me.framework = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.SortMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Teamname
        '
        Me.Teamname.Location = New System.Drawing.Point(23, 81)
        Me.Teamname.Margin = New System.Windows.Forms.Padding(4)
        Me.Teamname.Name = "Teamname"
        Me.Teamname.Size = New System.Drawing.Size(199, 22)
        Me.Teamname.TabIndex = 0
        Me.Teamname.Text = "Abilene Aviators"
        '
        'Teamabb
        '
        Me.Teamabb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Teamabb.Location = New System.Drawing.Point(247, 81)
        Me.Teamabb.Margin = New System.Windows.Forms.Padding(4)
        Me.Teamabb.MaxLength = 4
        Me.Teamabb.Name = "Teamabb"
        Me.Teamabb.Size = New System.Drawing.Size(56, 22)
        Me.Teamabb.TabIndex = 1
        Me.Teamabb.Text = "ABI"
        Me.Teamabb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1name
        '
        Me.QB1name.Location = New System.Drawing.Point(31, 25)
        Me.QB1name.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1name.Name = "QB1name"
        Me.QB1name.Size = New System.Drawing.Size(199, 22)
        Me.QB1name.TabIndex = 0
        '
        'QB1comp
        '
        Me.QB1comp.Location = New System.Drawing.Point(233, 25)
        Me.QB1comp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1comp.Name = "QB1comp"
        Me.QB1comp.Size = New System.Drawing.Size(36, 22)
        Me.QB1comp.TabIndex = 1
        Me.QB1comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1att
        '
        Me.QB1att.Location = New System.Drawing.Point(271, 25)
        Me.QB1att.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1att.Name = "QB1att"
        Me.QB1att.Size = New System.Drawing.Size(36, 22)
        Me.QB1att.TabIndex = 2
        Me.QB1att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1td
        '
        Me.QB1td.Location = New System.Drawing.Point(341, 25)
        Me.QB1td.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1td.Name = "QB1td"
        Me.QB1td.Size = New System.Drawing.Size(25, 22)
        Me.QB1td.TabIndex = 3
        Me.QB1td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1int
        '
        Me.QB1int.Location = New System.Drawing.Point(368, 25)
        Me.QB1int.Margin = New System.Windows.Forms.Padding(4)
        Me.QB1int.Name = "QB1int"
        Me.QB1int.Size = New System.Drawing.Size(25, 22)
        Me.QB1int.TabIndex = 4
        Me.QB1int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2int
        '
        Me.QB2int.Location = New System.Drawing.Point(368, 50)
        Me.QB2int.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2int.Name = "QB2int"
        Me.QB2int.Size = New System.Drawing.Size(25, 22)
        Me.QB2int.TabIndex = 14
        Me.QB2int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2td
        '
        Me.QB2td.Location = New System.Drawing.Point(341, 50)
        Me.QB2td.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2td.Name = "QB2td"
        Me.QB2td.Size = New System.Drawing.Size(25, 22)
        Me.QB2td.TabIndex = 13
        Me.QB2td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2att
        '
        Me.QB2att.Location = New System.Drawing.Point(271, 50)
        Me.QB2att.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2att.Name = "QB2att"
        Me.QB2att.Size = New System.Drawing.Size(36, 22)
        Me.QB2att.TabIndex = 12
        Me.QB2att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2comp
        '
        Me.QB2comp.Location = New System.Drawing.Point(233, 50)
        Me.QB2comp.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2comp.Name = "QB2comp"
        Me.QB2comp.Size = New System.Drawing.Size(36, 22)
        Me.QB2comp.TabIndex = 11
        Me.QB2comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2name
        '
        Me.QB2name.Location = New System.Drawing.Point(31, 50)
        Me.QB2name.Margin = New System.Windows.Forms.Padding(4)
        Me.QB2name.Name = "QB2name"
        Me.QB2name.Size = New System.Drawing.Size(199, 22)
        Me.QB2name.TabIndex = 10
        '
        'RB2yds
        '
        Me.RB2yds.Location = New System.Drawing.Point(271, 171)
        Me.RB2yds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2yds.Name = "RB2yds"
        Me.RB2yds.Size = New System.Drawing.Size(45, 22)
        Me.RB2yds.TabIndex = 55
        Me.RB2yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2car
        '
        Me.RB2car.Location = New System.Drawing.Point(233, 171)
        Me.RB2car.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2car.Name = "RB2car"
        Me.RB2car.Size = New System.Drawing.Size(36, 22)
        Me.RB2car.TabIndex = 54
        Me.RB2car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2name
        '
        Me.RB2name.Location = New System.Drawing.Point(31, 171)
        Me.RB2name.Margin = New System.Windows.Forms.Padding(4)
        Me.RB2name.Name = "RB2name"
        Me.RB2name.Size = New System.Drawing.Size(199, 22)
        Me.RB2name.TabIndex = 53
        '
        'RB1yds
        '
        Me.RB1yds.Location = New System.Drawing.Point(271, 145)
        Me.RB1yds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1yds.Name = "RB1yds"
        Me.RB1yds.Size = New System.Drawing.Size(45, 22)
        Me.RB1yds.TabIndex = 42
        Me.RB1yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1car
        '
        Me.RB1car.Location = New System.Drawing.Point(233, 145)
        Me.RB1car.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1car.Name = "RB1car"
        Me.RB1car.Size = New System.Drawing.Size(36, 22)
        Me.RB1car.TabIndex = 41
        Me.RB1car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1name
        '
        Me.RB1name.Location = New System.Drawing.Point(31, 145)
        Me.RB1name.Margin = New System.Windows.Forms.Padding(4)
        Me.RB1name.Name = "RB1name"
        Me.RB1name.Size = New System.Drawing.Size(199, 22)
        Me.RB1name.TabIndex = 40
        '
        'RB3yds
        '
        Me.RB3yds.Location = New System.Drawing.Point(271, 197)
        Me.RB3yds.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3yds.Name = "RB3yds"
        Me.RB3yds.Size = New System.Drawing.Size(45, 22)
        Me.RB3yds.TabIndex = 68
        Me.RB3yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3car
        '
        Me.RB3car.Location = New System.Drawing.Point(233, 197)
        Me.RB3car.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3car.Name = "RB3car"
        Me.RB3car.Size = New System.Drawing.Size(36, 22)
        Me.RB3car.TabIndex = 67
        Me.RB3car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3name
        '
        Me.RB3name.Location = New System.Drawing.Point(31, 197)
        Me.RB3name.Margin = New System.Windows.Forms.Padding(4)
        Me.RB3name.Name = "RB3name"
        Me.RB3name.Size = New System.Drawing.Size(199, 22)
        Me.RB3name.TabIndex = 66
        '
        'K1shatt
        '
        Me.K1shatt.Location = New System.Drawing.Point(420, 68)
        Me.K1shatt.Margin = New System.Windows.Forms.Padding(4)
        Me.K1shatt.Name = "K1shatt"
        Me.K1shatt.Size = New System.Drawing.Size(31, 22)
        Me.K1shatt.TabIndex = 4
        Me.K1shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1shmade
        '
        Me.K1shmade.Location = New System.Drawing.Point(384, 68)
        Me.K1shmade.Margin = New System.Windows.Forms.Padding(4)
        Me.K1shmade.Name = "K1shmade"
        Me.K1shmade.Size = New System.Drawing.Size(31, 22)
        Me.K1shmade.TabIndex = 3
        Me.K1shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1name
        '
        Me.K1name.Location = New System.Drawing.Point(31, 68)
        Me.K1name.Margin = New System.Windows.Forms.Padding(4)
        Me.K1name.Name = "K1name"
        Me.K1name.Size = New System.Drawing.Size(199, 22)
        Me.K1name.TabIndex = 0
        '
        'K1lg
        '
        Me.K1lg.Location = New System.Drawing.Point(731, 68)
        Me.K1lg.Margin = New System.Windows.Forms.Padding(4)
        Me.K1lg.Name = "K1lg"
        Me.K1lg.Size = New System.Drawing.Size(31, 22)
        Me.K1lg.TabIndex = 9
        Me.K1lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1pyds
        '
        Me.K1pyds.Location = New System.Drawing.Point(280, 68)
        Me.K1pyds.Margin = New System.Windows.Forms.Padding(4)
        Me.K1pyds.Name = "K1pyds"
        Me.K1pyds.Size = New System.Drawing.Size(49, 22)
        Me.K1pyds.TabIndex = 2
        Me.K1pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1p
        '
        Me.K1p.Location = New System.Drawing.Point(237, 68)
        Me.K1p.Margin = New System.Windows.Forms.Padding(4)
        Me.K1p.Name = "K1p"
        Me.K1p.Size = New System.Drawing.Size(36, 22)
        Me.K1p.TabIndex = 1
        Me.K1p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2name
        '
        Me.KR2name.Location = New System.Drawing.Point(31, 306)
        Me.KR2name.Margin = New System.Windows.Forms.Padding(4)
        Me.KR2name.Name = "KR2name"
        Me.KR2name.Size = New System.Drawing.Size(199, 22)
        Me.KR2name.TabIndex = 72
        '
        'KR1name
        '
        Me.KR1name.Location = New System.Drawing.Point(31, 279)
        Me.KR1name.Margin = New System.Windows.Forms.Padding(4)
        Me.KR1name.Name = "KR1name"
        Me.KR1name.Size = New System.Drawing.Size(199, 22)
        Me.KR1name.TabIndex = 65
        '
        'Coachname
        '
        Me.Coachname.Location = New System.Drawing.Point(39, 279)
        Me.Coachname.Margin = New System.Windows.Forms.Padding(4)
        Me.Coachname.Name = "Coachname"
        Me.Coachname.Size = New System.Drawing.Size(211, 22)
        Me.Coachname.TabIndex = 20
        '
        'DL2TKL
        '
        Me.DL2TKL.Location = New System.Drawing.Point(279, 390)
        Me.DL2TKL.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2TKL.Name = "DL2TKL"
        Me.DL2TKL.Size = New System.Drawing.Size(36, 22)
        Me.DL2TKL.TabIndex = 130
        Me.DL2TKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL2name
        '
        Me.DL2name.Location = New System.Drawing.Point(33, 390)
        Me.DL2name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2name.Name = "DL2name"
        Me.DL2name.Size = New System.Drawing.Size(205, 22)
        Me.DL2name.TabIndex = 128
        '
        'DL1tkl
        '
        Me.DL1tkl.Location = New System.Drawing.Point(279, 366)
        Me.DL1tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1tkl.Name = "DL1tkl"
        Me.DL1tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL1tkl.TabIndex = 122
        Me.DL1tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL1name
        '
        Me.DL1name.Location = New System.Drawing.Point(33, 366)
        Me.DL1name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1name.Name = "DL1name"
        Me.DL1name.Size = New System.Drawing.Size(205, 22)
        Me.DL1name.TabIndex = 120
        '
        'LB4tkl
        '
        Me.LB4tkl.Location = New System.Drawing.Point(279, 274)
        Me.LB4tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4tkl.Name = "LB4tkl"
        Me.LB4tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB4tkl.TabIndex = 98
        Me.LB4tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB4name
        '
        Me.LB4name.Location = New System.Drawing.Point(33, 274)
        Me.LB4name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4name.Name = "LB4name"
        Me.LB4name.Size = New System.Drawing.Size(205, 22)
        Me.LB4name.TabIndex = 96
        '
        'LB3tkl
        '
        Me.LB3tkl.Location = New System.Drawing.Point(279, 250)
        Me.LB3tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3tkl.Name = "LB3tkl"
        Me.LB3tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB3tkl.TabIndex = 90
        Me.LB3tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB3name
        '
        Me.LB3name.Location = New System.Drawing.Point(33, 250)
        Me.LB3name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3name.Name = "LB3name"
        Me.LB3name.Size = New System.Drawing.Size(205, 22)
        Me.LB3name.TabIndex = 88
        '
        'LB2tkl
        '
        Me.LB2tkl.Location = New System.Drawing.Point(279, 225)
        Me.LB2tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2tkl.Name = "LB2tkl"
        Me.LB2tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB2tkl.TabIndex = 82
        Me.LB2tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB2name
        '
        Me.LB2name.Location = New System.Drawing.Point(33, 225)
        Me.LB2name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2name.Name = "LB2name"
        Me.LB2name.Size = New System.Drawing.Size(205, 22)
        Me.LB2name.TabIndex = 80
        '
        'LB1tkl
        '
        Me.LB1tkl.Location = New System.Drawing.Point(279, 201)
        Me.LB1tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1tkl.Name = "LB1tkl"
        Me.LB1tkl.Size = New System.Drawing.Size(36, 22)
        Me.LB1tkl.TabIndex = 74
        Me.LB1tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB1name
        '
        Me.LB1name.Location = New System.Drawing.Point(33, 201)
        Me.LB1name.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1name.Name = "LB1name"
        Me.LB1name.Size = New System.Drawing.Size(205, 22)
        Me.LB1name.TabIndex = 72
        '
        'DB4tkl
        '
        Me.DB4tkl.Location = New System.Drawing.Point(279, 110)
        Me.DB4tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4tkl.Name = "DB4tkl"
        Me.DB4tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB4tkl.TabIndex = 38
        Me.DB4tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4name
        '
        Me.DB4name.Location = New System.Drawing.Point(33, 110)
        Me.DB4name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4name.Name = "DB4name"
        Me.DB4name.Size = New System.Drawing.Size(205, 22)
        Me.DB4name.TabIndex = 36
        '
        'DB3tkl
        '
        Me.DB3tkl.Location = New System.Drawing.Point(279, 85)
        Me.DB3tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3tkl.Name = "DB3tkl"
        Me.DB3tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB3tkl.TabIndex = 26
        Me.DB3tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3name
        '
        Me.DB3name.Location = New System.Drawing.Point(33, 85)
        Me.DB3name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3name.Name = "DB3name"
        Me.DB3name.Size = New System.Drawing.Size(205, 22)
        Me.DB3name.TabIndex = 24
        '
        'DB2tkl
        '
        Me.DB2tkl.Location = New System.Drawing.Point(279, 60)
        Me.DB2tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2tkl.Name = "DB2tkl"
        Me.DB2tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB2tkl.TabIndex = 14
        Me.DB2tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2name
        '
        Me.DB2name.Location = New System.Drawing.Point(33, 60)
        Me.DB2name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2name.Name = "DB2name"
        Me.DB2name.Size = New System.Drawing.Size(205, 22)
        Me.DB2name.TabIndex = 12
        '
        'DB1tkl
        '
        Me.DB1tkl.Location = New System.Drawing.Point(279, 36)
        Me.DB1tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1tkl.Name = "DB1tkl"
        Me.DB1tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB1tkl.TabIndex = 2
        Me.DB1tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1name
        '
        Me.DB1name.Location = New System.Drawing.Point(33, 36)
        Me.DB1name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1name.Name = "DB1name"
        Me.DB1name.Size = New System.Drawing.Size(205, 22)
        Me.DB1name.TabIndex = 0
        '
        'teamcolors
        '
        Me.teamcolors.BackColor = System.Drawing.Color.Black
        Me.teamcolors.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teamcolors.ForeColor = System.Drawing.Color.White
        Me.teamcolors.Location = New System.Drawing.Point(25, 22)
        Me.teamcolors.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.teamcolors.Name = "teamcolors"
        Me.teamcolors.Size = New System.Drawing.Size(667, 33)
        Me.teamcolors.TabIndex = 90
        Me.teamcolors.Text = "Label1"
        Me.teamcolors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 65)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 17)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Team name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(224, 65)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 17)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Abbreviation"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(29, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Quarterbacks"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 128)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 15)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "Running Backs"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 52)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 15)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "K / P / KO Specialists"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.LightBlue
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(36, 261)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 17)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "Head Coach"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(29, 263)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(142, 15)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Kick / Punt Returners"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(32, 185)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(177, 15)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Linebackers (all locations)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(32, 18)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(157, 15)
        Me.Label13.TabIndex = 104
        Me.Label13.Text = "Defensive Backs (CB/S)"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(-5, -1)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1071, 550)
        Me.TabControl1.TabIndex = 105
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage1.Controls.Add(Me.editornote)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.Label147)
        Me.TabPage1.Controls.Add(Me.Attendance)
        Me.TabPage1.Controls.Add(Me.Capacity)
        Me.TabPage1.Controls.Add(Me.Label146)
        Me.TabPage1.Controls.Add(Me.Label145)
        Me.TabPage1.Controls.Add(Me.PenPG)
        Me.TabPage1.Controls.Add(Me.Label142)
        Me.TabPage1.Controls.Add(Me.Check3rd)
        Me.TabPage1.Controls.Add(Me.Level)
        Me.TabPage1.Controls.Add(Me.Label118)
        Me.TabPage1.Controls.Add(Me.HhelmetPL)
        Me.TabPage1.Controls.Add(Me.VhelmetPL)
        Me.TabPage1.Controls.Add(Me.Flipper)
        Me.TabPage1.Controls.Add(Me.PreloadHelmet)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.blitzstyle)
        Me.TabPage1.Controls.Add(Me.Label222)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Controls.Add(Me.SeasonLength)
        Me.TabPage1.Controls.Add(Me.Label103)
        Me.TabPage1.Controls.Add(Me.windy)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.Helmetwarning)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.DECRedit)
        Me.TabPage1.Controls.Add(Me.NOVRedit)
        Me.TabPage1.Controls.Add(Me.OCTRedit)
        Me.TabPage1.Controls.Add(Me.SEPRedit)
        Me.TabPage1.Controls.Add(Me.AUGRedit)
        Me.TabPage1.Controls.Add(Me.JULRedit)
        Me.TabPage1.Controls.Add(Me.JUNRedit)
        Me.TabPage1.Controls.Add(Me.MAYRedit)
        Me.TabPage1.Controls.Add(Me.APRRedit)
        Me.TabPage1.Controls.Add(Me.MARRedit)
        Me.TabPage1.Controls.Add(Me.FEBRedit)
        Me.TabPage1.Controls.Add(Me.JANRedit)
        Me.TabPage1.Controls.Add(Me.DECTedit)
        Me.TabPage1.Controls.Add(Me.NOVTedit)
        Me.TabPage1.Controls.Add(Me.OCTTedit)
        Me.TabPage1.Controls.Add(Me.SEPTedit)
        Me.TabPage1.Controls.Add(Me.AUGTedit)
        Me.TabPage1.Controls.Add(Me.JULTedit)
        Me.TabPage1.Controls.Add(Me.JUNTedit)
        Me.TabPage1.Controls.Add(Me.MAYTedit)
        Me.TabPage1.Controls.Add(Me.APRTedit)
        Me.TabPage1.Controls.Add(Me.MARTedit)
        Me.TabPage1.Controls.Add(Me.FEBTedit)
        Me.TabPage1.Controls.Add(Me.JANTedit)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.DECR)
        Me.TabPage1.Controls.Add(Me.NOVR)
        Me.TabPage1.Controls.Add(Me.OCTR)
        Me.TabPage1.Controls.Add(Me.SEPR)
        Me.TabPage1.Controls.Add(Me.AUGR)
        Me.TabPage1.Controls.Add(Me.JULR)
        Me.TabPage1.Controls.Add(Me.JUNR)
        Me.TabPage1.Controls.Add(Me.MAYR)
        Me.TabPage1.Controls.Add(Me.APRR)
        Me.TabPage1.Controls.Add(Me.MARR)
        Me.TabPage1.Controls.Add(Me.FEBR)
        Me.TabPage1.Controls.Add(Me.JANR)
        Me.TabPage1.Controls.Add(Me.DECT)
        Me.TabPage1.Controls.Add(Me.NOVT)
        Me.TabPage1.Controls.Add(Me.OCTT)
        Me.TabPage1.Controls.Add(Me.SEPT)
        Me.TabPage1.Controls.Add(Me.AUGT)
        Me.TabPage1.Controls.Add(Me.JULT)
        Me.TabPage1.Controls.Add(Me.JUNT)
        Me.TabPage1.Controls.Add(Me.MAYT)
        Me.TabPage1.Controls.Add(Me.APRT)
        Me.TabPage1.Controls.Add(Me.MART)
        Me.TabPage1.Controls.Add(Me.FEBT)
        Me.TabPage1.Controls.Add(Me.JANT)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.citywrite)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.isretractable)
        Me.TabPage1.Controls.Add(Me.isadome)
        Me.TabPage1.Controls.Add(Me.Stadiumnameload)
        Me.TabPage1.Controls.Add(Me.citynameload)
        Me.TabPage1.Controls.Add(Me.presetplacelist)
        Me.TabPage1.Controls.Add(Me.CheckBox2)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.HomHelmLoad)
        Me.TabPage1.Controls.Add(Me.Vizhelmload)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.defpstyle)
        Me.TabPage1.Controls.Add(Me.offpstyle)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.TextBox59)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.teamcolors)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Coachname)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Teamname)
        Me.TabPage1.Controls.Add(Me.Teamabb)
        Me.TabPage1.Controls.Add(Me.Label119)
        Me.TabPage1.Controls.Add(Me.Accent)
        Me.TabPage1.Controls.Add(Me.Label221)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "     TEAM INFO     "
        '
        'editornote
        '
        Me.editornote.AutoSize = True
        Me.editornote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editornote.Location = New System.Drawing.Point(464, 390)
        Me.editornote.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editornote.Name = "editornote"
        Me.editornote.Size = New System.Drawing.Size(312, 17)
        Me.editornote.TabIndex = 569
        Me.editornote.Text = "Use Stadium Editor to add to neutral sites"
        Me.editornote.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LinkLabel1.DisabledLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(805, 487)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(220, 17)
        Me.LinkLabel1.TabIndex = 568
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "https://www.weatherbase.com"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(684, 487)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(106, 17)
        Me.Label147.TabIndex = 567
        Me.Label147.Text = "Weather Info:"
        '
        'Attendance
        '
        Me.Attendance.Location = New System.Drawing.Point(932, 383)
        Me.Attendance.Margin = New System.Windows.Forms.Padding(4)
        Me.Attendance.MaxLength = 6
        Me.Attendance.Name = "Attendance"
        Me.Attendance.Size = New System.Drawing.Size(112, 22)
        Me.Attendance.TabIndex = 35
        Me.Attendance.Text = "12000"
        Me.Attendance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Capacity
        '
        Me.Capacity.Location = New System.Drawing.Point(796, 383)
        Me.Capacity.Margin = New System.Windows.Forms.Padding(4)
        Me.Capacity.MaxLength = 6
        Me.Capacity.Name = "Capacity"
        Me.Capacity.Size = New System.Drawing.Size(112, 22)
        Me.Capacity.TabIndex = 34
        Me.Capacity.Text = "13000"
        Me.Capacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(921, 362)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(122, 17)
        Me.Label146.TabIndex = 502
        Me.Label146.Text = "Avg Attendance"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(783, 362)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(133, 17)
        Me.Label145.TabIndex = 501
        Me.Label145.Text = "Stadium Capacity"
        '
        'PenPG
        '
        Me.PenPG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PenPG.FormattingEnabled = True
        Me.PenPG.Items.AddRange(New Object() {"14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.PenPG.Location = New System.Drawing.Point(821, 76)
        Me.PenPG.Margin = New System.Windows.Forms.Padding(4)
        Me.PenPG.Name = "PenPG"
        Me.PenPG.Size = New System.Drawing.Size(57, 24)
        Me.PenPG.TabIndex = 5
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(728, 57)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(240, 17)
        Me.Label142.TabIndex = 499
        Me.Label142.Text = "Penalties committed/game (avg)"
        '
        'Check3rd
        '
        Me.Check3rd.AutoSize = True
        Me.Check3rd.Checked = True
        Me.Check3rd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check3rd.Location = New System.Drawing.Point(387, 238)
        Me.Check3rd.Margin = New System.Windows.Forms.Padding(4)
        Me.Check3rd.Name = "Check3rd"
        Me.Check3rd.Size = New System.Drawing.Size(121, 21)
        Me.Check3rd.TabIndex = 19
        Me.Check3rd.Text = "Third Jersey"
        Me.Check3rd.UseVisualStyleBackColor = True
        '
        'Level
        '
        Me.Level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Level.FormattingEnabled = True
        Me.Level.Items.AddRange(New Object() {"High Pro", "Low Pro", "Semi-Pro", "College"})
        Me.Level.Location = New System.Drawing.Point(885, 28)
        Me.Level.Margin = New System.Windows.Forms.Padding(4)
        Me.Level.Name = "Level"
        Me.Level.Size = New System.Drawing.Size(152, 24)
        Me.Level.TabIndex = 4
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(904, 9)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(106, 17)
        Me.Label118.TabIndex = 496
        Me.Label118.Text = "League Level"
        '
        'HhelmetPL
        '
        Me.HhelmetPL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HhelmetPL.FormattingEnabled = True
        Me.HhelmetPL.Items.AddRange(New Object() {"Aqua", "Arizona 1", "Atlanta 1", "Atlanta 2", "Atlanta 3", "Baltimore 1", "Blue", "Buffalo 1", "Buffalo 2", "Carolina 1", "Chicago 1", "Cincinnati 1", "Cleveland 1", "Cleveland 2", "Dallas 1", "Dallas 2", "Denver 1", "Denver 2", "Detroit 1", "Gold", "Green", "Green Bay 1", "Houston 1", "Houston 2", "Houston 3", "Indianapolis 1", "Jacksonville 1", "Jacksonville 2", "Kansas City 1", "Las Vegas 1", "Los Angeles C1", "Los Angeles C2", "Los Angeles R1", "Los Angeles R2", "Maroon", "Miami 1", "Miami 2", "Minnesota 1", "Minnesota 2", "New England 1", "New England 2", "New Orleans 1", "New Orleans 2", "New York G1", "New York J1", "New York J2", "New York J3", "Orange", "Philadelphia 1", "Philadelphia 2", "Pink", "Pittsburgh 1", "Purple", "Red", "San Diego 1", "San Francisco 1", "Seattle 1", "Seattle 2", "Seattle 3", "Silver", "Tampa Bay 1", "Tampa Bay 2", "Tampa Bay 3", "Tennessee 1", "Tennessee 2", "Washington 1", "White", "Yellow"})
        Me.HhelmetPL.Location = New System.Drawing.Point(865, 303)
        Me.HhelmetPL.Margin = New System.Windows.Forms.Padding(4)
        Me.HhelmetPL.Name = "HhelmetPL"
        Me.HhelmetPL.Size = New System.Drawing.Size(152, 24)
        Me.HhelmetPL.TabIndex = 29
        Me.HhelmetPL.Visible = False
        '
        'VhelmetPL
        '
        Me.VhelmetPL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VhelmetPL.FormattingEnabled = True
        Me.VhelmetPL.Items.AddRange(New Object() {"Aqua", "Arizona 1", "Atlanta 1", "Atlanta 2", "Atlanta 3", "Baltimore 1", "Blue", "Buffalo 1", "Buffalo 2", "Carolina 1", "Chicago 1", "Cincinnati 1", "Cleveland 1", "Cleveland 2", "Dallas 1", "Dallas 2", "Denver 1", "Denver 2", "Detroit 1", "Gold", "Green", "Green Bay 1", "Houston 1", "Houston 2", "Houston 3", "Indianapolis 1", "Jacksonville 1", "Jacksonville 2", "Kansas City 1", "Las Vegas 1", "Los Angeles C1", "Los Angeles C2", "Los Angeles R1", "Los Angeles R2", "Maroon", "Miami 1", "Miami 2", "Minnesota 1", "Minnesota 2", "New England 1", "New England 2", "New Orleans 1", "New Orleans 2", "New York G1", "New York J1", "New York J2", "New York J3", "Orange", "Philadelphia 1", "Philadelphia 2", "Pink", "Pittsburgh 1", "Purple", "Red", "San Diego 1", "San Francisco 1", "Seattle 1", "Seattle 2", "Seattle 3", "Silver", "Tampa Bay 1", "Tampa Bay 2", "Tampa Bay 3", "Tennessee 1", "Tennessee 2", "Washington 1", "White", "Yellow"})
        Me.VhelmetPL.Location = New System.Drawing.Point(668, 303)
        Me.VhelmetPL.Margin = New System.Windows.Forms.Padding(4)
        Me.VhelmetPL.Name = "VhelmetPL"
        Me.VhelmetPL.Size = New System.Drawing.Size(152, 24)
        Me.VhelmetPL.TabIndex = 28
        '
        'Flipper
        '
        Me.Flipper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Flipper.FormattingEnabled = True
        Me.Flipper.Items.AddRange(New Object() {"Flip R to H", "Flip H to R", "No Flip"})
        Me.Flipper.Location = New System.Drawing.Point(864, 274)
        Me.Flipper.Margin = New System.Windows.Forms.Padding(4)
        Me.Flipper.Name = "Flipper"
        Me.Flipper.Size = New System.Drawing.Size(152, 24)
        Me.Flipper.TabIndex = 27
        '
        'PreloadHelmet
        '
        Me.PreloadHelmet.AutoSize = True
        Me.PreloadHelmet.Checked = True
        Me.PreloadHelmet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PreloadHelmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreloadHelmet.Location = New System.Drawing.Point(647, 277)
        Me.PreloadHelmet.Margin = New System.Windows.Forms.Padding(4)
        Me.PreloadHelmet.Name = "PreloadHelmet"
        Me.PreloadHelmet.Size = New System.Drawing.Size(206, 21)
        Me.PreloadHelmet.TabIndex = 26
        Me.PreloadHelmet.Text = "Use Pre-loaded Helmets"
        Me.PreloadHelmet.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(165, 311)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(121, 28)
        Me.Button10.TabIndex = 25
        Me.Button10.Text = "Random Styles"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(40, 311)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(121, 28)
        Me.Button9.TabIndex = 24
        Me.Button9.Text = "Random Name"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'blitzstyle
        '
        Me.blitzstyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blitzstyle.FormattingEnabled = True
        Me.blitzstyle.ItemHeight = 16
        Me.blitzstyle.Items.AddRange(New Object() {"High (Greater than 5:1 SK:IN ratio)", "Average (3:1 to 5:1 SK:IN ratio)", "Low (Less than 3:1 SK:IN ratio"})
        Me.blitzstyle.Location = New System.Drawing.Point(315, 324)
        Me.blitzstyle.Margin = New System.Windows.Forms.Padding(4)
        Me.blitzstyle.Name = "blitzstyle"
        Me.blitzstyle.Size = New System.Drawing.Size(260, 24)
        Me.blitzstyle.TabIndex = 23
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.LightBlue
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(384, 305)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(120, 17)
        Me.Label222.TabIndex = 490
        Me.Label222.Text = "Blitz Frequency"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Location = New System.Drawing.Point(35, 112)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(16, 3)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(583, 123)
        Me.TabControl2.TabIndex = 486
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage7.Controls.Add(Me.AccentButton)
        Me.TabPage7.Controls.Add(Me.Label141)
        Me.TabPage7.Controls.Add(Me.accentR)
        Me.TabPage7.Controls.Add(Me.accentG)
        Me.TabPage7.Controls.Add(Me.accentB)
        Me.TabPage7.Controls.Add(Me.Button2)
        Me.TabPage7.Controls.Add(Me.namebackchange)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.nameforeR)
        Me.TabPage7.Controls.Add(Me.nameforeG)
        Me.TabPage7.Controls.Add(Me.nameforeB)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Controls.Add(Me.namebackR)
        Me.TabPage7.Controls.Add(Me.namebackG)
        Me.TabPage7.Controls.Add(Me.namebackB)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Size = New System.Drawing.Size(575, 94)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "TEAM COLORS"
        '
        'AccentButton
        '
        Me.AccentButton.Location = New System.Drawing.Point(23, 11)
        Me.AccentButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AccentButton.Name = "AccentButton"
        Me.AccentButton.Size = New System.Drawing.Size(135, 28)
        Me.AccentButton.TabIndex = 6
        Me.AccentButton.Text = "Accent Color"
        Me.AccentButton.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(40, 42)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(96, 17)
        Me.Label141.TabIndex = 226
        Me.Label141.Text = "R     G      B"
        '
        'accentR
        '
        Me.accentR.Location = New System.Drawing.Point(33, 58)
        Me.accentR.Margin = New System.Windows.Forms.Padding(4)
        Me.accentR.MaxLength = 3
        Me.accentR.Name = "accentR"
        Me.accentR.Size = New System.Drawing.Size(32, 22)
        Me.accentR.TabIndex = 7
        Me.accentR.Text = "0"
        Me.accentR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'accentG
        '
        Me.accentG.Location = New System.Drawing.Point(75, 58)
        Me.accentG.Margin = New System.Windows.Forms.Padding(4)
        Me.accentG.MaxLength = 3
        Me.accentG.Name = "accentG"
        Me.accentG.Size = New System.Drawing.Size(32, 22)
        Me.accentG.TabIndex = 8
        Me.accentG.Text = "153"
        Me.accentG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'accentB
        '
        Me.accentB.Location = New System.Drawing.Point(117, 58)
        Me.accentB.Margin = New System.Windows.Forms.Padding(4)
        Me.accentB.MaxLength = 3
        Me.accentB.Name = "accentB"
        Me.accentB.Size = New System.Drawing.Size(32, 22)
        Me.accentB.TabIndex = 9
        Me.accentB.Text = "153"
        Me.accentB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(209, 11)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 28)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Text color"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'namebackchange
        '
        Me.namebackchange.Location = New System.Drawing.Point(393, 11)
        Me.namebackchange.Margin = New System.Windows.Forms.Padding(4)
        Me.namebackchange.Name = "namebackchange"
        Me.namebackchange.Size = New System.Drawing.Size(155, 28)
        Me.namebackchange.TabIndex = 14
        Me.namebackchange.Text = "Background color"
        Me.namebackchange.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(227, 42)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 217
        Me.Label1.Text = "R     G      B"
        '
        'nameforeR
        '
        Me.nameforeR.Location = New System.Drawing.Point(220, 58)
        Me.nameforeR.Margin = New System.Windows.Forms.Padding(4)
        Me.nameforeR.MaxLength = 3
        Me.nameforeR.Name = "nameforeR"
        Me.nameforeR.Size = New System.Drawing.Size(32, 22)
        Me.nameforeR.TabIndex = 11
        Me.nameforeR.Text = "255"
        Me.nameforeR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nameforeG
        '
        Me.nameforeG.Location = New System.Drawing.Point(261, 58)
        Me.nameforeG.Margin = New System.Windows.Forms.Padding(4)
        Me.nameforeG.MaxLength = 3
        Me.nameforeG.Name = "nameforeG"
        Me.nameforeG.Size = New System.Drawing.Size(32, 22)
        Me.nameforeG.TabIndex = 12
        Me.nameforeG.Text = "255"
        Me.nameforeG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nameforeB
        '
        Me.nameforeB.Location = New System.Drawing.Point(304, 58)
        Me.nameforeB.Margin = New System.Windows.Forms.Padding(4)
        Me.nameforeB.MaxLength = 3
        Me.nameforeB.Name = "nameforeB"
        Me.nameforeB.Size = New System.Drawing.Size(32, 22)
        Me.nameforeB.TabIndex = 13
        Me.nameforeB.Text = "255"
        Me.nameforeB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(417, 42)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 17)
        Me.Label22.TabIndex = 221
        Me.Label22.Text = "R     G      B"
        '
        'namebackR
        '
        Me.namebackR.Location = New System.Drawing.Point(411, 58)
        Me.namebackR.Margin = New System.Windows.Forms.Padding(4)
        Me.namebackR.MaxLength = 3
        Me.namebackR.Name = "namebackR"
        Me.namebackR.Size = New System.Drawing.Size(32, 22)
        Me.namebackR.TabIndex = 15
        Me.namebackR.Text = "0"
        Me.namebackR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'namebackG
        '
        Me.namebackG.Location = New System.Drawing.Point(452, 58)
        Me.namebackG.Margin = New System.Windows.Forms.Padding(4)
        Me.namebackG.MaxLength = 3
        Me.namebackG.Name = "namebackG"
        Me.namebackG.Size = New System.Drawing.Size(32, 22)
        Me.namebackG.TabIndex = 16
        Me.namebackG.Text = "0"
        Me.namebackG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'namebackB
        '
        Me.namebackB.Location = New System.Drawing.Point(495, 58)
        Me.namebackB.Margin = New System.Windows.Forms.Padding(4)
        Me.namebackB.MaxLength = 3
        Me.namebackB.Name = "namebackB"
        Me.namebackB.Size = New System.Drawing.Size(32, 22)
        Me.namebackB.TabIndex = 17
        Me.namebackB.Text = "0"
        Me.namebackB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage8.Controls.Add(Me.Label15)
        Me.TabPage8.Controls.Add(Me.roadplayer)
        Me.TabPage8.Controls.Add(Me.Roadieback)
        Me.TabPage8.Controls.Add(Me.Roadiefore)
        Me.TabPage8.Controls.Add(Me.Label24)
        Me.TabPage8.Controls.Add(Me.roadforer)
        Me.TabPage8.Controls.Add(Me.roadforeg)
        Me.TabPage8.Controls.Add(Me.roadforeb)
        Me.TabPage8.Controls.Add(Me.Label23)
        Me.TabPage8.Controls.Add(Me.roadbackr)
        Me.TabPage8.Controls.Add(Me.roadbackg)
        Me.TabPage8.Controls.Add(Me.roadbackb)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Size = New System.Drawing.Size(575, 94)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "LIGHT JERSEY"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 4)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(155, 17)
        Me.Label15.TabIndex = 103
        Me.Label15.Text = "Road Uniform (light)"
        '
        'roadplayer
        '
        Me.roadplayer.BackColor = System.Drawing.Color.White
        Me.roadplayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.roadplayer.ForeColor = System.Drawing.Color.Black
        Me.roadplayer.Location = New System.Drawing.Point(11, 25)
        Me.roadplayer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.roadplayer.Name = "roadplayer"
        Me.roadplayer.Size = New System.Drawing.Size(239, 33)
        Me.roadplayer.TabIndex = 102
        Me.roadplayer.Text = "Player Name"
        Me.roadplayer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Roadieback
        '
        Me.Roadieback.Location = New System.Drawing.Point(409, 11)
        Me.Roadieback.Margin = New System.Windows.Forms.Padding(4)
        Me.Roadieback.Name = "Roadieback"
        Me.Roadieback.Size = New System.Drawing.Size(155, 28)
        Me.Roadieback.TabIndex = 8
        Me.Roadieback.Text = "Background Color"
        Me.Roadieback.UseVisualStyleBackColor = True
        '
        'Roadiefore
        '
        Me.Roadiefore.Location = New System.Drawing.Point(269, 11)
        Me.Roadiefore.Margin = New System.Windows.Forms.Padding(4)
        Me.Roadiefore.Name = "Roadiefore"
        Me.Roadiefore.Size = New System.Drawing.Size(135, 28)
        Me.Roadiefore.TabIndex = 7
        Me.Roadiefore.Text = "Text Color"
        Me.Roadiefore.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(287, 42)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 17)
        Me.Label24.TabIndex = 227
        Me.Label24.Text = "R     G      B"
        '
        'roadforer
        '
        Me.roadforer.Location = New System.Drawing.Point(280, 58)
        Me.roadforer.Margin = New System.Windows.Forms.Padding(4)
        Me.roadforer.MaxLength = 3
        Me.roadforer.Name = "roadforer"
        Me.roadforer.Size = New System.Drawing.Size(32, 22)
        Me.roadforer.TabIndex = 228
        Me.roadforer.Text = "0"
        Me.roadforer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'roadforeg
        '
        Me.roadforeg.Location = New System.Drawing.Point(321, 58)
        Me.roadforeg.Margin = New System.Windows.Forms.Padding(4)
        Me.roadforeg.MaxLength = 3
        Me.roadforeg.Name = "roadforeg"
        Me.roadforeg.Size = New System.Drawing.Size(32, 22)
        Me.roadforeg.TabIndex = 229
        Me.roadforeg.Text = "0"
        Me.roadforeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'roadforeb
        '
        Me.roadforeb.Location = New System.Drawing.Point(364, 58)
        Me.roadforeb.Margin = New System.Windows.Forms.Padding(4)
        Me.roadforeb.MaxLength = 3
        Me.roadforeb.Name = "roadforeb"
        Me.roadforeb.Size = New System.Drawing.Size(32, 22)
        Me.roadforeb.TabIndex = 230
        Me.roadforeb.Text = "0"
        Me.roadforeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(433, 42)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 17)
        Me.Label23.TabIndex = 231
        Me.Label23.Text = "R     G      B"
        '
        'roadbackr
        '
        Me.roadbackr.Location = New System.Drawing.Point(427, 58)
        Me.roadbackr.Margin = New System.Windows.Forms.Padding(4)
        Me.roadbackr.MaxLength = 3
        Me.roadbackr.Name = "roadbackr"
        Me.roadbackr.Size = New System.Drawing.Size(32, 22)
        Me.roadbackr.TabIndex = 232
        Me.roadbackr.Text = "255"
    End Sub

End Class
