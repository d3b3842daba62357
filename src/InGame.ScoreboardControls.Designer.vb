Partial Class InGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InGame))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pbp = New System.Windows.Forms.Label()
        Me.Summary = New System.Windows.Forms.TextBox()
        Me.Vnametitle = New System.Windows.Forms.Label()
        Me.Hnametitle = New System.Windows.Forms.Label()
        Me.vTOLsb = New System.Windows.Forms.Label()
        Me.hTOLsb = New System.Windows.Forms.Label()
        Me.downsb = New System.Windows.Forms.Label()
        Me.qtrsb = New System.Windows.Forms.Label()
        Me.Distancesb = New System.Windows.Forms.Label()
        Me.ballOnsb = New System.Windows.Forms.Label()
        Me.vscoresb = New System.Windows.Forms.Label()
        Me.hscoresb = New System.Windows.Forms.Label()
        Me.vposssb = New System.Windows.Forms.PictureBox()
        Me.hposssb = New System.Windows.Forms.PictureBox()
        Me.Timesb = New System.Windows.Forms.Label()
        Me.ballonvsb = New System.Windows.Forms.PictureBox()
        Me.ballonhsb = New System.Windows.Forms.PictureBox()
        Me.vhelmet = New System.Windows.Forms.PictureBox()
        Me.hhelmet = New System.Windows.Forms.PictureBox()
        Me.Heads = New System.Windows.Forms.Button()
        Me.Tails = New System.Windows.Forms.Button()
        Me.Kick = New System.Windows.Forms.Button()
        Me.Receive = New System.Windows.Forms.Button()
        Me.Onsideskick = New System.Windows.Forms.Button()
        Me.Squibkick = New System.Windows.Forms.Button()
        Me.Normalkick = New System.Windows.Forms.Button()
        Me.Exitbutton = New System.Windows.Forms.Button()
        Me.Run = New System.Windows.Forms.Button()
        Me.PASS = New System.Windows.Forms.Button()
        Me.SPECIAL = New System.Windows.Forms.Button()
        Me.vr1 = New System.Windows.Forms.Button()
        Me.BACK = New System.Windows.Forms.Button()
        Me.OutofBounds = New System.Windows.Forms.CheckBox()
        Me.QBKNEEL = New System.Windows.Forms.Button()
        Me.NEXTPLAY = New System.Windows.Forms.Button()
        Me.FIELDGOAL = New System.Windows.Forms.Button()
        Me.PUNT = New System.Windows.Forms.Button()
        Me.HTIMEOUT = New System.Windows.Forms.Button()
        Me.VTIMEOUT = New System.Windows.Forms.Button()
        Me.SPIKE = New System.Windows.Forms.Button()
        Me.vRBData = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hRBdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hWRData = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vWRdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vKRData = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fumlst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vQBData = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vPRdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hQBdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hKRdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hPRdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.passit = New System.Windows.Forms.Button()
        Me.Runfor2pt = New System.Windows.Forms.Button()
        Me.Passfor2pt = New System.Windows.Forms.Button()
        Me.kickPAT = New System.Windows.Forms.Button()
        Me.passit2 = New System.Windows.Forms.Button()
        Me.runit2 = New System.Windows.Forms.Button()
        Me.viewstats = New System.Windows.Forms.Button()
        Me.Inbounds = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.hDefense = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.hSpecialist = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hpuntdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hKdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.vDefense = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.vSpecialist = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vPuntdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vKdata = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Runtype = New System.Windows.Forms.ComboBox()
        Me.hRBComboBox1 = New System.Windows.Forms.ComboBox()
        Me.vRBComboBox1 = New System.Windows.Forms.ComboBox()
        Me.vQBComboBox1 = New System.Windows.Forms.ComboBox()
        Me.hQBCombobox1 = New System.Windows.Forms.ComboBox()
        Me.hunit = New System.Windows.Forms.Label()
        Me.vunit = New System.Windows.Forms.Label()
        Me.mainmenubutton = New System.Windows.Forms.Button()
        Me.Passtype = New System.Windows.Forms.ComboBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Gamesummary = New System.Windows.Forms.TextBox()
        Me.kbprompt = New System.Windows.Forms.TextBox()
        Me.KBtimeout = New System.Windows.Forms.TextBox()
        Me.Defenseselect = New System.Windows.Forms.TextBox()
        Me.Playaction = New System.Windows.Forms.CheckBox()
        Me.Optionbutton = New System.Windows.Forms.Button()
        Me.Stadiumname = New System.Windows.Forms.Label()
        Me.hoffensebox = New System.Windows.Forms.Label()
        Me.hcoachbox = New System.Windows.Forms.Label()
        Me.voffensebox = New System.Windows.Forms.Label()
        Me.vcoachbox = New System.Windows.Forms.Label()
        Me.Defensivechoice = New System.Windows.Forms.Label()
        Me.puntto = New System.Windows.Forms.Button()
        Me.puntaway = New System.Windows.Forms.Button()
        Me.gofor2 = New System.Windows.Forms.Button()
        Me.startgame = New System.Windows.Forms.Button()
        Me.cityname = New System.Windows.Forms.Label()
        Me.tempdisplay1 = New System.Windows.Forms.Label()
        Me.weatherbox1 = New System.Windows.Forms.PictureBox()
        Me.winddial = New System.Windows.Forms.PictureBox()
        Me.defendleft = New System.Windows.Forms.Button()
        Me.defendright = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.statpanel = New System.Windows.Forms.Panel()
        Me.coachnote = New System.Windows.Forms.Label()
        Me.IGoptionHcoord = New System.Windows.Forms.CheckBox()
        Me.IGoptionHDEF = New System.Windows.Forms.Button()
        Me.IGoptionHOFF = New System.Windows.Forms.Button()
        Me.IGoptionVcoord = New System.Windows.Forms.CheckBox()
        Me.IGoptionVDEF = New System.Windows.Forms.Button()
        Me.IGoptionVOFF = New System.Windows.Forms.Button()
        Me.IGoptionHomAbb = New System.Windows.Forms.Label()
        Me.IGoptionVisAbb = New System.Windows.Forms.Label()
        Me.IGoptionSpeed = New System.Windows.Forms.ComboBox()
        Me.IGoptionQuicksim = New System.Windows.Forms.Button()
        Me.IGoptionSound = New System.Windows.Forms.Button()
        Me.CSV = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InjuryUpdateBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.unotes = New System.Windows.Forms.TextBox()
        Me.gsummary = New System.Windows.Forms.TextBox()
        Me.Stats = New System.Windows.Forms.TextBox()
        Me.ReturnBtn = New System.Windows.Forms.Button()
        Me.SAVE = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.vpoSTAR = New System.Windows.Forms.Label()
        Me.vroSTAR = New System.Windows.Forms.Label()
        Me.vpdSTAR = New System.Windows.Forms.Label()
        Me.vrdSTAR = New System.Windows.Forms.Label()
        Me.hrdSTAR = New System.Windows.Forms.Label()
        Me.hpdSTAR = New System.Windows.Forms.Label()
        Me.hroSTAR = New System.Windows.Forms.Label()
        Me.hpoSTAR = New System.Windows.Forms.Label()
        Me.playerchooser = New System.Windows.Forms.ComboBox()
        Me.FGchooser = New System.Windows.Forms.ComboBox()
        Me.safetyPunter = New System.Windows.Forms.Button()
        Me.vaccent = New System.Windows.Forms.Label()
        Me.haccent = New System.Windows.Forms.Label()
        Me.twoptkneel = New System.Windows.Forms.Button()
        Me.puntFakeRun = New System.Windows.Forms.Button()
        Me.puntFakePass = New System.Windows.Forms.Button()
        Me.kickTheFG = New System.Windows.Forms.Button()
        Me.OLbox = New System.Windows.Forms.DataGridView()
        Me.NameforOL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RBg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PBg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RBb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PBb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLhbox = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.vposssb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hposssb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ballonvsb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ballonhsb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vhelmet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hhelmet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vRBData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hRBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hWRData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vWRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vKRData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vQBData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vPRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hQBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hKRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hPRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.hDefense, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.hSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hpuntdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hKdata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.vDefense, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.vSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vPuntdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vKdata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.weatherbox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winddial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.statpanel.SuspendLayout()
        CType(Me.OLbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OLhbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbp
        '
        Me.pbp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.pbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbp.Location = New System.Drawing.Point(333, 199)
        Me.pbp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pbp.Name = "pbp"
        Me.pbp.Size = New System.Drawing.Size(367, 102)
        Me.pbp.TabIndex = 1
        '
        'Summary
        '
        Me.Summary.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Summary.Location = New System.Drawing.Point(3, 1)
        Me.Summary.Margin = New System.Windows.Forms.Padding(4)
        Me.Summary.Multiline = True
        Me.Summary.Name = "Summary"
        Me.Summary.ReadOnly = True
        Me.Summary.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Summary.Size = New System.Drawing.Size(311, 127)
        Me.Summary.TabIndex = 3
        Me.Summary.Text = "---------------------------------------------------------------"
        '
        'Vnametitle
        '
        Me.Vnametitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vnametitle.Location = New System.Drawing.Point(52, 17)
        Me.Vnametitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Vnametitle.Name = "Vnametitle"
        Me.Vnametitle.Size = New System.Drawing.Size(304, 33)
        Me.Vnametitle.TabIndex = 97
        Me.Vnametitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hnametitle
        '
        Me.Hnametitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hnametitle.Location = New System.Drawing.Point(678, 17)
        Me.Hnametitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Hnametitle.Name = "Hnametitle"
        Me.Hnametitle.Size = New System.Drawing.Size(304, 33)
        Me.Hnametitle.TabIndex = 98
        Me.Hnametitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vTOLsb
        '
        Me.vTOLsb.AutoSize = True
        Me.vTOLsb.BackColor = System.Drawing.Color.Transparent
        Me.vTOLsb.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vTOLsb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vTOLsb.Location = New System.Drawing.Point(248, 134)
        Me.vTOLsb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vTOLsb.Name = "vTOLsb"
        Me.vTOLsb.Size = New System.Drawing.Size(48, 52)
        Me.vTOLsb.TabIndex = 103
        Me.vTOLsb.Text = "3"
        '
        'hTOLsb
        '
        Me.hTOLsb.AutoSize = True
        Me.hTOLsb.BackColor = System.Drawing.Color.Transparent
        Me.hTOLsb.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hTOLsb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hTOLsb.Location = New System.Drawing.Point(742, 134)
        Me.hTOLsb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hTOLsb.Name = "hTOLsb"
        Me.hTOLsb.Size = New System.Drawing.Size(48, 52)
        Me.hTOLsb.TabIndex = 104
        Me.hTOLsb.Text = "3"
        '
        'downsb
        '
        Me.downsb.AutoSize = True
        Me.downsb.BackColor = System.Drawing.Color.Transparent
        Me.downsb.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.downsb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.downsb.Location = New System.Drawing.Point(351, 133)
        Me.downsb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.downsb.Name = "downsb"
        Me.downsb.Size = New System.Drawing.Size(48, 52)
        Me.downsb.TabIndex = 105
        Me.downsb.Text = "1"
        '
        'qtrsb
        '
        Me.qtrsb.AutoSize = True
        Me.qtrsb.BackColor = System.Drawing.Color.Transparent
        Me.qtrsb.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtrsb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.qtrsb.Location = New System.Drawing.Point(648, 134)
        Me.qtrsb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.qtrsb.Name = "qtrsb"
        Me.qtrsb.Size = New System.Drawing.Size(48, 52)
        Me.qtrsb.TabIndex = 106
        Me.qtrsb.Text = "0"
        '
        'Distancesb
        '
        Me.Distancesb.BackColor = System.Drawing.Color.Transparent
        Me.Distancesb.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancesb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Distancesb.Location = New System.Drawing.Point(421, 133)
        Me.Distancesb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Distancesb.Name = "Distancesb"
        Me.Distancesb.Size = New System.Drawing.Size(81, 50)
        Me.Distancesb.TabIndex = 107
        Me.Distancesb.Text = "10"
        Me.Distancesb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ballOnsb
        '
        Me.ballOnsb.BackColor = System.Drawing.Color.Transparent
        Me.ballOnsb.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ballOnsb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ballOnsb.Location = New System.Drawing.Point(536, 133)
        Me.ballOnsb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ballOnsb.Name = "ballOnsb"
        Me.ballOnsb.Size = New System.Drawing.Size(81, 50)
        Me.ballOnsb.TabIndex = 108
        Me.ballOnsb.Text = "50"
        Me.ballOnsb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vscoresb
        '
        Me.vscoresb.BackColor = System.Drawing.Color.Transparent
        Me.vscoresb.Font = New System.Drawing.Font("Arial Black", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscoresb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vscoresb.Location = New System.Drawing.Point(136, 49)
        Me.vscoresb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vscoresb.Name = "vscoresb"
        Me.vscoresb.Size = New System.Drawing.Size(112, 58)
        Me.vscoresb.TabIndex = 109
        Me.vscoresb.Text = "0"
        Me.vscoresb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'hscoresb
        '
        Me.hscoresb.BackColor = System.Drawing.Color.Transparent
        Me.hscoresb.Font = New System.Drawing.Font("Arial Black", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hscoresb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hscoresb.Location = New System.Drawing.Point(784, 49)
        Me.hscoresb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hscoresb.Name = "hscoresb"
        Me.hscoresb.Size = New System.Drawing.Size(112, 58)
        Me.hscoresb.TabIndex = 110
        Me.hscoresb.Text = "0"
        Me.hscoresb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vposssb
        '
        Me.vposssb.BackColor = System.Drawing.Color.Transparent
        Me.vposssb.Image = CType(resources.GetObject("vposssb.Image"), System.Drawing.Image)
        Me.vposssb.Location = New System.Drawing.Point(277, 71)
        Me.vposssb.Margin = New System.Windows.Forms.Padding(4)
        Me.vposssb.Name = "vposssb"
        Me.vposssb.Size = New System.Drawing.Size(51, 28)
        Me.vposssb.TabIndex = 111
        Me.vposssb.TabStop = False
        Me.vposssb.Visible = False
        '
        'hposssb
        '
        Me.hposssb.BackColor = System.Drawing.Color.Transparent
        Me.hposssb.Image = CType(resources.GetObject("hposssb.Image"), System.Drawing.Image)
        Me.hposssb.Location = New System.Drawing.Point(706, 71)
        Me.hposssb.Margin = New System.Windows.Forms.Padding(4)
        Me.hposssb.Name = "hposssb"
        Me.hposssb.Size = New System.Drawing.Size(51, 28)
        Me.hposssb.TabIndex = 112
        Me.hposssb.TabStop = False
        Me.hposssb.Visible = False
        '
        'Timesb
        '
        Me.Timesb.BackColor = System.Drawing.Color.Transparent
        Me.Timesb.Font = New System.Drawing.Font("Arial Black", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timesb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Timesb.Location = New System.Drawing.Point(413, 25)
        Me.Timesb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Timesb.Name = "Timesb"
        Me.Timesb.Size = New System.Drawing.Size(207, 55)
        Me.Timesb.TabIndex = 113
        Me.Timesb.Text = "0:00"
        Me.Timesb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ballonvsb
        '
        Me.ballonvsb.BackColor = System.Drawing.Color.Transparent
        Me.ballonvsb.Image = CType(resources.GetObject("ballonvsb.Image"), System.Drawing.Image)
        Me.ballonvsb.Location = New System.Drawing.Point(515, 159)
        Me.ballonvsb.Margin = New System.Windows.Forms.Padding(4)
        Me.ballonvsb.Name = "ballonvsb"
        Me.ballonvsb.Size = New System.Drawing.Size(16, 14)
        Me.ballonvsb.TabIndex = 114
        Me.ballonvsb.TabStop = False
        Me.ballonvsb.Visible = False
        '
        'ballonhsb
        '
        Me.ballonhsb.BackColor = System.Drawing.Color.Transparent
        Me.ballonhsb.Image = CType(resources.GetObject("ballonhsb.Image"), System.Drawing.Image)
        Me.ballonhsb.Location = New System.Drawing.Point(621, 159)
        Me.ballonhsb.Margin = New System.Windows.Forms.Padding(4)
        Me.ballonhsb.Name = "ballonhsb"
        Me.ballonhsb.Size = New System.Drawing.Size(16, 14)
        Me.ballonhsb.TabIndex = 115
        Me.ballonhsb.TabStop = False
        Me.ballonhsb.Visible = False
        '
        'vhelmet
        '
        Me.vhelmet.BackColor = System.Drawing.Color.Transparent
        Me.vhelmet.Location = New System.Drawing.Point(327, 399)
        Me.vhelmet.Margin = New System.Windows.Forms.Padding(4)
        Me.vhelmet.Name = "vhelmet"
        Me.vhelmet.Size = New System.Drawing.Size(191, 133)
        Me.vhelmet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.vhelmet.TabIndex = 211
        Me.vhelmet.TabStop = False
        '
        'hhelmet
        '
        Me.hhelmet.BackColor = System.Drawing.Color.Transparent
        Me.hhelmet.Location = New System.Drawing.Point(517, 399)
        Me.hhelmet.Margin = New System.Windows.Forms.Padding(4)
        Me.hhelmet.Name = "hhelmet"
        Me.hhelmet.Size = New System.Drawing.Size(191, 133)
        Me.hhelmet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.hhelmet.TabIndex = 212
        Me.hhelmet.TabStop = False
        '
        'Heads
        '
        Me.Heads.Location = New System.Drawing.Point(73, 617)
        Me.Heads.Margin = New System.Windows.Forms.Padding(4)
        Me.Heads.Name = "Heads"
        Me.Heads.Size = New System.Drawing.Size(189, 48)
        Me.Heads.TabIndex = 312
        Me.Heads.Text = "HEADS"
        Me.Heads.UseVisualStyleBackColor = True
        '
        'Tails
        '
        Me.Tails.Location = New System.Drawing.Point(73, 665)
        Me.Tails.Margin = New System.Windows.Forms.Padding(4)
        Me.Tails.Name = "Tails"
        Me.Tails.Size = New System.Drawing.Size(189, 48)
        Me.Tails.TabIndex = 313
        Me.Tails.Text = "TAILS"
        Me.Tails.UseVisualStyleBackColor = True
        '
        'Kick
        '
        Me.Kick.Location = New System.Drawing.Point(643, 628)
        Me.Kick.Margin = New System.Windows.Forms.Padding(4)
        Me.Kick.Name = "Kick"
        Me.Kick.Size = New System.Drawing.Size(93, 86)
        Me.Kick.TabIndex = 314
        Me.Kick.Text = "DEFER"
        Me.Kick.UseVisualStyleBackColor = True
        Me.Kick.Visible = False
        '
        'Receive
        '
        Me.Receive.Location = New System.Drawing.Point(735, 628)
        Me.Receive.Margin = New System.Windows.Forms.Padding(4)
        Me.Receive.Name = "Receive"
        Me.Receive.Size = New System.Drawing.Size(93, 86)
        Me.Receive.TabIndex = 315
        Me.Receive.Text = "RECEIVE"
        Me.Receive.UseVisualStyleBackColor = True
        Me.Receive.Visible = False
        '
        'Onsideskick
        '
        Me.Onsideskick.Location = New System.Drawing.Point(600, 638)
        Me.Onsideskick.Margin = New System.Windows.Forms.Padding(4)
        Me.Onsideskick.Name = "Onsideskick"
        Me.Onsideskick.Size = New System.Drawing.Size(93, 86)
        Me.Onsideskick.TabIndex = 318
        Me.Onsideskick.Text = "ONSIDES KICK"
        Me.Onsideskick.UseVisualStyleBackColor = True
        Me.Onsideskick.Visible = False
        '
        'Squibkick
        '
        Me.Squibkick.Location = New System.Drawing.Point(688, 638)
        Me.Squibkick.Margin = New System.Windows.Forms.Padding(4)
        Me.Squibkick.Name = "Squibkick"
        Me.Squibkick.Size = New System.Drawing.Size(93, 86)
        Me.Squibkick.TabIndex = 317
        Me.Squibkick.Text = "SQUIB KICK"
        Me.Squibkick.UseVisualStyleBackColor = True
        Me.Squibkick.Visible = False
        '
        'Normalkick
        '
        Me.Normalkick.Location = New System.Drawing.Point(817, 638)
        Me.Normalkick.Margin = New System.Windows.Forms.Padding(4)
        Me.Normalkick.Name = "Normalkick"
        Me.Normalkick.Size = New System.Drawing.Size(93, 86)
        Me.Normalkick.TabIndex = 316
        Me.Normalkick.Text = "NORMAL KICK"
        Me.Normalkick.UseVisualStyleBackColor = True
        Me.Normalkick.Visible = False
        '
        'Exitbutton
        '
        Me.Exitbutton.Location = New System.Drawing.Point(349, 367)
        Me.Exitbutton.Margin = New System.Windows.Forms.Padding(4)
        Me.Exitbutton.Name = "Exitbutton"
        Me.Exitbutton.Size = New System.Drawing.Size(169, 31)
        Me.Exitbutton.TabIndex = 319
        Me.Exitbutton.Text = "EXIT"
        Me.Exitbutton.UseVisualStyleBackColor = True
        '
        'Run
        '
        Me.Run.Location = New System.Drawing.Point(68, 583)
        Me.Run.Margin = New System.Windows.Forms.Padding(4)
        Me.Run.Name = "Run"
        Me.Run.Size = New System.Drawing.Size(157, 39)
        Me.Run.TabIndex = 320
        Me.Run.Text = "RUN"
        Me.Run.UseVisualStyleBackColor = True
        Me.Run.Visible = False
        '
        'PASS
        '
        Me.PASS.Location = New System.Drawing.Point(68, 622)
        Me.PASS.Margin = New System.Windows.Forms.Padding(4)
        Me.PASS.Name = "PASS"
        Me.PASS.Size = New System.Drawing.Size(157, 39)
        Me.PASS.TabIndex = 321
        Me.PASS.Text = "PASS"
        Me.PASS.UseVisualStyleBackColor = True
        Me.PASS.Visible = False
        '
        'SPECIAL
        '
        Me.SPECIAL.Location = New System.Drawing.Point(68, 660)
        Me.SPECIAL.Margin = New System.Windows.Forms.Padding(4)
        Me.SPECIAL.Name = "SPECIAL"
        Me.SPECIAL.Size = New System.Drawing.Size(157, 39)
        Me.SPECIAL.TabIndex = 322
        Me.SPECIAL.Text = "SPECIAL TEAMS"
        Me.SPECIAL.UseVisualStyleBackColor = True
        Me.SPECIAL.Visible = False
        '
        'vr1
        '
        Me.vr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vr1.Location = New System.Drawing.Point(673, 663)
        Me.vr1.Margin = New System.Windows.Forms.Padding(4)
        Me.vr1.Name = "vr1"
        Me.vr1.Size = New System.Drawing.Size(117, 59)
        Me.vr1.TabIndex = 323
        Me.vr1.Text = "RUN IT"
        Me.vr1.UseVisualStyleBackColor = True
        Me.vr1.Visible = False
        '
        'BACK
        '
        Me.BACK.Location = New System.Drawing.Point(1, 706)
        Me.BACK.Margin = New System.Windows.Forms.Padding(4)
        Me.BACK.Name = "BACK"
        Me.BACK.Size = New System.Drawing.Size(60, 28)
        Me.BACK.TabIndex = 333
        Me.BACK.Text = "BACK"
        Me.BACK.UseVisualStyleBackColor = True
        Me.BACK.Visible = False
        '
        'OutofBounds
        '
        Me.OutofBounds.AutoSize = True
        Me.OutofBounds.BackColor = System.Drawing.Color.Transparent
        Me.OutofBounds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutofBounds.Location = New System.Drawing.Point(481, 666)
        Me.OutofBounds.Margin = New System.Windows.Forms.Padding(0)
        Me.OutofBounds.Name = "OutofBounds"
        Me.OutofBounds.Size = New System.Drawing.Size(128, 21)
        Me.OutofBounds.TabIndex = 334
        Me.OutofBounds.Text = "Try to get OB"
        Me.OutofBounds.UseVisualStyleBackColor = False
        Me.OutofBounds.Visible = False
        '
        'QBKNEEL
        '
        Me.QBKNEEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QBKNEEL.Location = New System.Drawing.Point(69, 697)
        Me.QBKNEEL.Margin = New System.Windows.Forms.Padding(4)
        Me.QBKNEEL.Name = "QBKNEEL"
        Me.QBKNEEL.Size = New System.Drawing.Size(157, 39)
        Me.QBKNEEL.TabIndex = 338
        Me.QBKNEEL.Text = "QB KNEEL"
        Me.QBKNEEL.UseVisualStyleBackColor = True
        Me.QBKNEEL.Visible = False
        '
        'NEXTPLAY
        '
        Me.NEXTPLAY.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NEXTPLAY.Location = New System.Drawing.Point(271, 635)
        Me.NEXTPLAY.Margin = New System.Windows.Forms.Padding(4)
        Me.NEXTPLAY.Name = "NEXTPLAY"
        Me.NEXTPLAY.Size = New System.Drawing.Size(200, 38)
        Me.NEXTPLAY.TabIndex = 337
        Me.NEXTPLAY.Text = "NEXT PLAY"
        Me.NEXTPLAY.UseVisualStyleBackColor = True
        Me.NEXTPLAY.Visible = False
        '
        'FIELDGOAL
        '
        Me.FIELDGOAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FIELDGOAL.Location = New System.Drawing.Point(153, 692)
        Me.FIELDGOAL.Margin = New System.Windows.Forms.Padding(4)
        Me.FIELDGOAL.Name = "FIELDGOAL"
        Me.FIELDGOAL.Size = New System.Drawing.Size(164, 37)
        Me.FIELDGOAL.TabIndex = 336
        Me.FIELDGOAL.Text = "FIELD GOAL"
        Me.FIELDGOAL.UseVisualStyleBackColor = True
        Me.FIELDGOAL.Visible = False
        '
        'PUNT
        '
        Me.PUNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PUNT.Location = New System.Drawing.Point(907, 628)
        Me.PUNT.Margin = New System.Windows.Forms.Padding(4)
        Me.PUNT.Name = "PUNT"
        Me.PUNT.Size = New System.Drawing.Size(164, 37)
        Me.PUNT.TabIndex = 335
        Me.PUNT.Text = "PUNT"
        Me.PUNT.UseVisualStyleBackColor = True
        Me.PUNT.Visible = False
        '
        'HTIMEOUT
        '
        Me.HTIMEOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HTIMEOUT.Location = New System.Drawing.Point(765, 704)
        Me.HTIMEOUT.Margin = New System.Windows.Forms.Padding(4)
        Me.HTIMEOUT.Name = "HTIMEOUT"
        Me.HTIMEOUT.Size = New System.Drawing.Size(100, 31)
        Me.HTIMEOUT.TabIndex = 339
        Me.HTIMEOUT.Text = "TIMEOUT"
        Me.HTIMEOUT.UseVisualStyleBackColor = True
        Me.HTIMEOUT.Visible = False
        '
        'VTIMEOUT
        '
        Me.VTIMEOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VTIMEOUT.Location = New System.Drawing.Point(48, 704)
        Me.VTIMEOUT.Margin = New System.Windows.Forms.Padding(4)
        Me.VTIMEOUT.Name = "VTIMEOUT"
        Me.VTIMEOUT.Size = New System.Drawing.Size(100, 31)
        Me.VTIMEOUT.TabIndex = 340
        Me.VTIMEOUT.Text = "TIMEOUT"
        Me.VTIMEOUT.UseVisualStyleBackColor = True
        Me.VTIMEOUT.Visible = False
        '
        'SPIKE
        '
        Me.SPIKE.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPIKE.Location = New System.Drawing.Point(284, 704)
        Me.SPIKE.Margin = New System.Windows.Forms.Padding(4)
        Me.SPIKE.Name = "SPIKE"
        Me.SPIKE.Size = New System.Drawing.Size(100, 31)
        Me.SPIKE.TabIndex = 342
        Me.SPIKE.Text = "QB SPIKE"
        Me.SPIKE.UseVisualStyleBackColor = True
        Me.SPIKE.Visible = False
        '
        'vRBData
        '
        Me.vRBData.AllowUserToAddRows = False
        Me.vRBData.AllowUserToDeleteRows = False
        Me.vRBData.AllowUserToResizeColumns = False
        Me.vRBData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.vRBData.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.vRBData.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.vRBData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vRBData.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.vRBData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vRBData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.vRBData.ColumnHeadersHeight = 14
        Me.vRBData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.vRBData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vRBData.DefaultCellStyle = DataGridViewCellStyle3
        Me.vRBData.Location = New System.Drawing.Point(0, 78)
        Me.vRBData.Margin = New System.Windows.Forms.Padding(4)
        Me.vRBData.Name = "vRBData"
        Me.vRBData.ReadOnly = True
        Me.vRBData.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.vRBData.RowHeadersVisible = False
        Me.vRBData.RowHeadersWidth = 38
        Me.vRBData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.vRBData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vRBData.ShowCellToolTips = False
        Me.vRBData.Size = New System.Drawing.Size(303, 119)
        Me.vRBData.TabIndex = 346
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "RUSHERS"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 111
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column2.HeaderText = "CAR"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 25
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column3.HeaderText = "YDS"
        Me.Column3.MinimumWidth = 6
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 30
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column4.HeaderText = "TD"
        Me.Column4.MinimumWidth = 6
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 20
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column5.HeaderText = "FML"
        Me.Column5.MinimumWidth = 6
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 24
        '
        'hRBdata
        '
        Me.hRBdata.AllowUserToAddRows = False
        Me.hRBdata.AllowUserToDeleteRows = False
        Me.hRBdata.AllowUserToResizeColumns = False
        Me.hRBdata.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.hRBdata.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.hRBdata.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.hRBdata.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hRBdata.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.hRBdata.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.hRBdata.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.hRBdata.ColumnHeadersHeight = 14
        Me.hRBdata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.hRBdata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.hRBdata.DefaultCellStyle = DataGridViewCellStyle10
        Me.hRBdata.Location = New System.Drawing.Point(0, 78)
        Me.hRBdata.Margin = New System.Windows.Forms.Padding(4)
        Me.hRBdata.Name = "hRBdata"
        Me.hRBdata.ReadOnly = True
        Me.hRBdata.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.hRBdata.RowHeadersVisible = False
        Me.hRBdata.RowHeadersWidth = 38
        Me.hRBdata.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.hRBdata.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.hRBdata.ShowCellToolTips = False
        Me.hRBdata.Size = New System.Drawing.Size(303, 119)
        Me.hRBdata.TabIndex = 347
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn1.HeaderText = "RUSHERS"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 111
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn2.HeaderText = "CAR"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 25
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn3.HeaderText = "YDS"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn4.HeaderText = "TD"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 20
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn5.HeaderText = "FML"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 24
        '
        'hWRData
        '
        Me.hWRData.AllowUserToAddRows = False
        Me.hWRData.AllowUserToDeleteRows = False
        Me.hWRData.AllowUserToResizeColumns = False
        Me.hWRData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.hWRData.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.hWRData.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.hWRData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hWRData.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.hWRData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.hWRData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.hWRData.ColumnHeadersHeight = 14
        Me.hWRData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.hWRData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
