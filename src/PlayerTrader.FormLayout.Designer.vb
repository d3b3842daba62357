Partial Class PlayerTrader
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlayerTrader))
        Me.vpanel = New System.Windows.Forms.Panel()
        Me.createFAFv = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.vFAFcreate = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vFAFLevel = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.vFAFname = New System.Windows.Forms.TextBox()
        Me.vnotifier = New System.Windows.Forms.Label()
        Me.vDatagrid = New System.Windows.Forms.DataGridView()
        Me.vCreate = New System.Windows.Forms.Button()
        Me.vSave = New System.Windows.Forms.Button()
        Me.vLoad = New System.Windows.Forms.Button()
        Me.vpositions = New System.Windows.Forms.ComboBox()
        Me.vteam = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.hreceivemid = New System.Windows.Forms.Label()
        Me.vreceivemid = New System.Windows.Forms.Label()
        Me.h1player = New System.Windows.Forms.Label()
        Me.h4player = New System.Windows.Forms.Label()
        Me.h3player = New System.Windows.Forms.Label()
        Me.h2player = New System.Windows.Forms.Label()
        Me.v4player = New System.Windows.Forms.Label()
        Me.v3player = New System.Windows.Forms.Label()
        Me.v2player = New System.Windows.Forms.Label()
        Me.trade = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.v4notes = New System.Windows.Forms.TextBox()
        Me.v4pos = New System.Windows.Forms.Label()
        Me.h1pos = New System.Windows.Forms.Label()
        Me.h1notes = New System.Windows.Forms.TextBox()
        Me.hnoteslabel = New System.Windows.Forms.Label()
        Me.hposlabel = New System.Windows.Forms.Label()
        Me.hnamelabel = New System.Windows.Forms.Label()
        Me.v1player = New System.Windows.Forms.Label()
        Me.v1pos = New System.Windows.Forms.Label()
        Me.v1notes = New System.Windows.Forms.TextBox()
        Me.vnoteslabel = New System.Windows.Forms.Label()
        Me.vposlabel = New System.Windows.Forms.Label()
        Me.vnamelabel = New System.Windows.Forms.Label()
        Me.hreceivestop = New System.Windows.Forms.Label()
        Me.hreceivesbot = New System.Windows.Forms.Label()
        Me.hreceivesaccent = New System.Windows.Forms.Label()
        Me.h4remove = New System.Windows.Forms.Label()
        Me.h3remove = New System.Windows.Forms.Label()
        Me.h2remove = New System.Windows.Forms.Label()
        Me.h1remove = New System.Windows.Forms.Label()
        Me.h4pos = New System.Windows.Forms.Label()
        Me.h3pos = New System.Windows.Forms.Label()
        Me.h2pos = New System.Windows.Forms.Label()
        Me.h4notes = New System.Windows.Forms.TextBox()
        Me.h3notes = New System.Windows.Forms.TextBox()
        Me.h2notes = New System.Windows.Forms.TextBox()
        Me.vreceivestop = New System.Windows.Forms.Label()
        Me.vreceivesbot = New System.Windows.Forms.Label()
        Me.vreceivesaccent = New System.Windows.Forms.Label()
        Me.v4remove = New System.Windows.Forms.Label()
        Me.v3remove = New System.Windows.Forms.Label()
        Me.v2remove = New System.Windows.Forms.Label()
        Me.v1remove = New System.Windows.Forms.Label()
        Me.v3pos = New System.Windows.Forms.Label()
        Me.v2pos = New System.Windows.Forms.Label()
        Me.v3notes = New System.Windows.Forms.TextBox()
        Me.v2notes = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.hpanel = New System.Windows.Forms.Panel()
        Me.createFAFh = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hFAFcreate = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.hFAFLevel = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.hFAFname = New System.Windows.Forms.TextBox()
        Me.hnotifier = New System.Windows.Forms.Label()
        Me.hdatagrid = New System.Windows.Forms.DataGridView()
        Me.hCreate = New System.Windows.Forms.Button()
        Me.hSave = New System.Windows.Forms.Button()
        Me.hload = New System.Windows.Forms.Button()
        Me.hpositions = New System.Windows.Forms.ComboBox()
        Me.hteam = New System.Windows.Forms.Label()
        Me.Starterpanel = New System.Windows.Forms.Panel()
        Me.cancelSaveButton = New System.Windows.Forms.Button()
        Me.SortMachine = New System.Windows.Forms.DataGridView()
        Me.ColumnName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.baseDstarters = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.editPOS5 = New System.Windows.Forms.Label()
        Me.editPOS4 = New System.Windows.Forms.Label()
        Me.editPOS3 = New System.Windows.Forms.Label()
        Me.editPOS2 = New System.Windows.Forms.Label()
        Me.editPOS1 = New System.Windows.Forms.Label()
        Me.editNAME5 = New System.Windows.Forms.ComboBox()
        Me.editNAME4 = New System.Windows.Forms.ComboBox()
        Me.editNAME3 = New System.Windows.Forms.ComboBox()
        Me.editNAME2 = New System.Windows.Forms.ComboBox()
        Me.editNAME1 = New System.Windows.Forms.ComboBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.DRR = New System.Windows.Forms.Label()
        Me.DPR = New System.Windows.Forms.Label()
        Me.ORR = New System.Windows.Forms.Label()
        Me.OPR = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.PRstarter2 = New System.Windows.Forms.Label()
        Me.PRstarter1 = New System.Windows.Forms.Label()
        Me.KRstarter2 = New System.Windows.Forms.Label()
        Me.KRstarter1 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.KOSstarter1 = New System.Windows.Forms.Label()
        Me.Pstarter1 = New System.Windows.Forms.Label()
        Me.Kstarter1 = New System.Windows.Forms.Label()
        Me.nameSTARTERS = New System.Windows.Forms.Label()
        Me.accentSTARTERS = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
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
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Playername = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerstyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playertackles = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerPunt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playershortfg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playermidfg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerlongfg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerlong = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerTB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerrunblock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerpassD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerrunD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerblitz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerpassblock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerPass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerAudible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playercarries = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerRun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerfml = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerRecs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerrecrating = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerKR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerPR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerNotes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.playerExperience = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerstyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayertackles = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerPunt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayershortfg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayermidfg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerlongfg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerlong = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerTB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerrunblock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerpassd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerrund = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerblitz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerpassblock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerpass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerAudible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayercarries = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerrun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerfml = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerRecs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerrecrating = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerKR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerPR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayernotes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hplayerexperience = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vpanel.SuspendLayout()
        Me.createFAFv.SuspendLayout()
        CType(Me.vDatagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.hpanel.SuspendLayout()
        Me.createFAFh.SuspendLayout()
        CType(Me.hdatagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Starterpanel.SuspendLayout()
        CType(Me.SortMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'vpanel
        '
        Me.vpanel.BackColor = System.Drawing.Color.Crimson
        Me.vpanel.Controls.Add(Me.createFAFv)
        Me.vpanel.Controls.Add(Me.vnotifier)
        Me.vpanel.Controls.Add(Me.vDatagrid)
        Me.vpanel.Controls.Add(Me.vCreate)
        Me.vpanel.Controls.Add(Me.vSave)
        Me.vpanel.Controls.Add(Me.vLoad)
        Me.vpanel.Controls.Add(Me.vpositions)
        Me.vpanel.Controls.Add(Me.vteam)
        Me.vpanel.Location = New System.Drawing.Point(-5, 0)
        Me.vpanel.Margin = New System.Windows.Forms.Padding(4)
        Me.vpanel.Name = "vpanel"
        Me.vpanel.Size = New System.Drawing.Size(1090, 246)
        Me.vpanel.TabIndex = 0
        '
        'createFAFv
        '
        Me.createFAFv.BackColor = System.Drawing.Color.PeachPuff
        Me.createFAFv.Controls.Add(Me.Button2)
        Me.createFAFv.Controls.Add(Me.vFAFcreate)
        Me.createFAFv.Controls.Add(Me.Label2)
        Me.createFAFv.Controls.Add(Me.Label1)
        Me.createFAFv.Controls.Add(Me.vFAFLevel)
        Me.createFAFv.Controls.Add(Me.Label118)
        Me.createFAFv.Controls.Add(Me.vFAFname)
        Me.createFAFv.Location = New System.Drawing.Point(935, 145)
        Me.createFAFv.Margin = New System.Windows.Forms.Padding(4)
        Me.createFAFv.Name = "createFAFv"
        Me.createFAFv.Size = New System.Drawing.Size(1067, 246)
        Me.createFAFv.TabIndex = 2
        Me.createFAFv.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(540, 148)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 502
        Me.Button2.Text = "BACK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'vFAFcreate
        '
        Me.vFAFcreate.Location = New System.Drawing.Point(423, 148)
        Me.vFAFcreate.Margin = New System.Windows.Forms.Padding(4)
        Me.vFAFcreate.Name = "vFAFcreate"
        Me.vFAFcreate.Size = New System.Drawing.Size(100, 28)
        Me.vFAFcreate.TabIndex = 501
        Me.vFAFcreate.Text = "CREATE"
        Me.vFAFcreate.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(655, 70)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(229, 17)
        Me.Label2.TabIndex = 500
        Me.Label2.Text = "Example: ""NFL Free Agency 1"""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(215, 70)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 17)
        Me.Label1.TabIndex = 499
        Me.Label1.Text = "Free Agent File Name:"
        '
        'vFAFLevel
        '
        Me.vFAFLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.vFAFLevel.FormattingEnabled = True
        Me.vFAFLevel.Items.AddRange(New Object() {"High Pro", "Low Pro", "Semi-Pro", "College"})
        Me.vFAFLevel.Location = New System.Drawing.Point(405, 103)
        Me.vFAFLevel.Margin = New System.Windows.Forms.Padding(4)
        Me.vFAFLevel.Name = "vFAFLevel"
        Me.vFAFLevel.Size = New System.Drawing.Size(240, 24)
        Me.vFAFLevel.TabIndex = 497
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(275, 106)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(111, 17)
        Me.Label118.TabIndex = 498
        Me.Label118.Text = "League Level:"
        '
        'vFAFname
        '
        Me.vFAFname.Location = New System.Drawing.Point(405, 66)
        Me.vFAFname.Margin = New System.Windows.Forms.Padding(4)
        Me.vFAFname.Name = "vFAFname"
        Me.vFAFname.Size = New System.Drawing.Size(240, 22)
        Me.vFAFname.TabIndex = 0
        '
        'vnotifier
        '
        Me.vnotifier.BackColor = System.Drawing.Color.Black
        Me.vnotifier.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vnotifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vnotifier.ForeColor = System.Drawing.Color.Bisque
        Me.vnotifier.Location = New System.Drawing.Point(21, 217)
        Me.vnotifier.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vnotifier.Name = "vnotifier"
        Me.vnotifier.Size = New System.Drawing.Size(1013, 22)
        Me.vnotifier.TabIndex = 495
        Me.vnotifier.Text = "Push the LOAD button to open a team and manage their players."
        Me.vnotifier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vDatagrid
        '
        Me.vDatagrid.AllowUserToAddRows = False
        Me.vDatagrid.AllowUserToDeleteRows = False
        Me.vDatagrid.AllowUserToResizeColumns = False
        Me.vDatagrid.AllowUserToResizeRows = False
        Me.vDatagrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vDatagrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.vDatagrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vDatagrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Playername, Me.playerstyle, Me.playertackles, Me.playerPunt, Me.playershortfg, Me.playermidfg, Me.playerlongfg, Me.playerlong, Me.playerTB, Me.playerrunblock, Me.playerpassD, Me.playerrunD, Me.playerblitz, Me.playerpassblock, Me.playerPass, Me.playerAudible, Me.playercarries, Me.playerRun, Me.playerfml, Me.playerRecs, Me.playerrecrating, Me.playerMobile, Me.playerKR, Me.playerPR, Me.playerNotes, Me.playerExperience})
        Me.vDatagrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vDatagrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.vDatagrid.Location = New System.Drawing.Point(8, 43)
        Me.vDatagrid.Margin = New System.Windows.Forms.Padding(4)
        Me.vDatagrid.MultiSelect = False
        Me.vDatagrid.Name = "vDatagrid"
        Me.vDatagrid.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vDatagrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.vDatagrid.RowHeadersVisible = False
        Me.vDatagrid.RowHeadersWidth = 51
        Me.vDatagrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.vDatagrid.Size = New System.Drawing.Size(1040, 172)
        Me.vDatagrid.TabIndex = 494
        Me.vDatagrid.Visible = False
        '
        'vCreate
        '
        Me.vCreate.Location = New System.Drawing.Point(788, 6)
        Me.vCreate.Margin = New System.Windows.Forms.Padding(4)
        Me.vCreate.Name = "vCreate"
        Me.vCreate.Size = New System.Drawing.Size(259, 28)
        Me.vCreate.TabIndex = 493
        Me.vCreate.Text = "CREATE NEW FREE AGENT FILE"
        Me.vCreate.UseVisualStyleBackColor = True
        '
        'vSave
        '
        Me.vSave.Enabled = False
        Me.vSave.Location = New System.Drawing.Point(703, 6)
        Me.vSave.Margin = New System.Windows.Forms.Padding(4)
        Me.vSave.Name = "vSave"
        Me.vSave.Size = New System.Drawing.Size(77, 28)
        Me.vSave.TabIndex = 492
        Me.vSave.Text = "SAVE"
        Me.vSave.UseVisualStyleBackColor = True
        '
        'vLoad
        '
        Me.vLoad.Location = New System.Drawing.Point(617, 6)
        Me.vLoad.Margin = New System.Windows.Forms.Padding(4)
        Me.vLoad.Name = "vLoad"
        Me.vLoad.Size = New System.Drawing.Size(77, 28)
        Me.vLoad.TabIndex = 491
        Me.vLoad.Text = "LOAD"
        Me.vLoad.UseVisualStyleBackColor = True
        '
        'vpositions
        '
        Me.vpositions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.vpositions.FormattingEnabled = True
        Me.vpositions.Items.AddRange(New Object() {"QB", "RB", "WR", "OL", "DB", "LB", "DL", "K/P", "KR/PR"})
        Me.vpositions.Location = New System.Drawing.Point(516, 7)
        Me.vpositions.Margin = New System.Windows.Forms.Padding(4)
        Me.vpositions.MaxDropDownItems = 30
        Me.vpositions.Name = "vpositions"
        Me.vpositions.Size = New System.Drawing.Size(91, 24)
        Me.vpositions.TabIndex = 490
        Me.vpositions.Visible = False
        '
        'vteam
        '
        Me.vteam.BackColor = System.Drawing.Color.Maroon
        Me.vteam.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vteam.ForeColor = System.Drawing.Color.White
        Me.vteam.Location = New System.Drawing.Point(13, 6)
        Me.vteam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vteam.Name = "vteam"
        Me.vteam.Size = New System.Drawing.Size(497, 33)
        Me.vteam.TabIndex = 488
        Me.vteam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.BurlyWood
        Me.Panel2.Controls.Add(Me.hreceivemid)
        Me.Panel2.Controls.Add(Me.vreceivemid)
        Me.Panel2.Controls.Add(Me.h1player)
        Me.Panel2.Controls.Add(Me.h4player)
        Me.Panel2.Controls.Add(Me.h3player)
        Me.Panel2.Controls.Add(Me.h2player)
        Me.Panel2.Controls.Add(Me.v4player)
        Me.Panel2.Controls.Add(Me.v3player)
        Me.Panel2.Controls.Add(Me.v2player)
        Me.Panel2.Controls.Add(Me.trade)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.v4notes)
        Me.Panel2.Controls.Add(Me.v4pos)
        Me.Panel2.Controls.Add(Me.h1pos)
        Me.Panel2.Controls.Add(Me.h1notes)
        Me.Panel2.Controls.Add(Me.hnoteslabel)
        Me.Panel2.Controls.Add(Me.hposlabel)
        Me.Panel2.Controls.Add(Me.hnamelabel)
        Me.Panel2.Controls.Add(Me.v1player)
        Me.Panel2.Controls.Add(Me.v1pos)
        Me.Panel2.Controls.Add(Me.v1notes)
        Me.Panel2.Controls.Add(Me.vnoteslabel)
        Me.Panel2.Controls.Add(Me.vposlabel)
        Me.Panel2.Controls.Add(Me.vnamelabel)
        Me.Panel2.Controls.Add(Me.hreceivestop)
        Me.Panel2.Controls.Add(Me.hreceivesbot)
        Me.Panel2.Controls.Add(Me.hreceivesaccent)
        Me.Panel2.Controls.Add(Me.h4remove)
        Me.Panel2.Controls.Add(Me.h3remove)
        Me.Panel2.Controls.Add(Me.h2remove)
        Me.Panel2.Controls.Add(Me.h1remove)
        Me.Panel2.Controls.Add(Me.h4pos)
        Me.Panel2.Controls.Add(Me.h3pos)
        Me.Panel2.Controls.Add(Me.h2pos)
        Me.Panel2.Controls.Add(Me.h4notes)
        Me.Panel2.Controls.Add(Me.h3notes)
        Me.Panel2.Controls.Add(Me.h2notes)
        Me.Panel2.Controls.Add(Me.vreceivestop)
        Me.Panel2.Controls.Add(Me.vreceivesbot)
        Me.Panel2.Controls.Add(Me.vreceivesaccent)
        Me.Panel2.Controls.Add(Me.v4remove)
        Me.Panel2.Controls.Add(Me.v3remove)
        Me.Panel2.Controls.Add(Me.v2remove)
        Me.Panel2.Controls.Add(Me.v1remove)
        Me.Panel2.Controls.Add(Me.v3pos)
        Me.Panel2.Controls.Add(Me.v2pos)
        Me.Panel2.Controls.Add(Me.v3notes)
        Me.Panel2.Controls.Add(Me.v2notes)
        Me.Panel2.Location = New System.Drawing.Point(0, 240)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1088, 234)
        Me.Panel2.TabIndex = 1
        '
        'hreceivemid
        '
        Me.hreceivemid.BackColor = System.Drawing.Color.Maroon
        Me.hreceivemid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hreceivemid.ForeColor = System.Drawing.Color.White
        Me.hreceivemid.Location = New System.Drawing.Point(8, 165)
        Me.hreceivemid.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hreceivemid.Name = "hreceivemid"
        Me.hreceivemid.Size = New System.Drawing.Size(197, 21)
        Me.hreceivemid.TabIndex = 544
        Me.hreceivemid.Text = "Wilkes-Barre Scranton"
        Me.hreceivemid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hreceivemid.Visible = False
        '
        'vreceivemid
        '
        Me.vreceivemid.BackColor = System.Drawing.Color.Maroon
        Me.vreceivemid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vreceivemid.ForeColor = System.Drawing.Color.White
        Me.vreceivemid.Location = New System.Drawing.Point(8, 48)
        Me.vreceivemid.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vreceivemid.Name = "vreceivemid"
        Me.vreceivemid.Size = New System.Drawing.Size(197, 21)
        Me.vreceivemid.TabIndex = 543
        Me.vreceivemid.Text = "Wilkes-Barre Scranton"
        Me.vreceivemid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vreceivemid.Visible = False
        '
        'h1player
        '
        Me.h1player.BackColor = System.Drawing.Color.Maroon
        Me.h1player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1player.ForeColor = System.Drawing.Color.White
        Me.h1player.Location = New System.Drawing.Point(284, 127)
        Me.h1player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h1player.Name = "h1player"
        Me.h1player.Size = New System.Drawing.Size(263, 25)
        Me.h1player.TabIndex = 520
        Me.h1player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.h1player.Visible = False
        '
        'h4player
        '
        Me.h4player.BackColor = System.Drawing.Color.Maroon
        Me.h4player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h4player.ForeColor = System.Drawing.Color.White
        Me.h4player.Location = New System.Drawing.Point(284, 201)
        Me.h4player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h4player.Name = "h4player"
        Me.h4player.Size = New System.Drawing.Size(263, 25)
        Me.h4player.TabIndex = 523
        Me.h4player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.h4player.Visible = False
        '
        'h3player
        '
        Me.h3player.BackColor = System.Drawing.Color.Maroon
        Me.h3player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h3player.ForeColor = System.Drawing.Color.White
        Me.h3player.Location = New System.Drawing.Point(284, 176)
        Me.h3player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h3player.Name = "h3player"
        Me.h3player.Size = New System.Drawing.Size(263, 25)
        Me.h3player.TabIndex = 522
        Me.h3player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.h3player.Visible = False
        '
        'h2player
        '
        Me.h2player.BackColor = System.Drawing.Color.Maroon
        Me.h2player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2player.ForeColor = System.Drawing.Color.White
        Me.h2player.Location = New System.Drawing.Point(284, 151)
        Me.h2player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h2player.Name = "h2player"
        Me.h2player.Size = New System.Drawing.Size(263, 25)
        Me.h2player.TabIndex = 521
        Me.h2player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.h2player.Visible = False
        '
        'v4player
        '
        Me.v4player.BackColor = System.Drawing.Color.Maroon
        Me.v4player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4player.ForeColor = System.Drawing.Color.White
        Me.v4player.Location = New System.Drawing.Point(284, 89)
        Me.v4player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v4player.Name = "v4player"
        Me.v4player.Size = New System.Drawing.Size(263, 25)
        Me.v4player.TabIndex = 504
        Me.v4player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v4player.Visible = False
        '
        'v3player
        '
        Me.v3player.BackColor = System.Drawing.Color.Maroon
        Me.v3player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3player.ForeColor = System.Drawing.Color.White
        Me.v3player.Location = New System.Drawing.Point(284, 64)
        Me.v3player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v3player.Name = "v3player"
        Me.v3player.Size = New System.Drawing.Size(263, 25)
        Me.v3player.TabIndex = 503
        Me.v3player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v3player.Visible = False
        '
        'v2player
        '
        Me.v2player.BackColor = System.Drawing.Color.Maroon
        Me.v2player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2player.ForeColor = System.Drawing.Color.White
        Me.v2player.Location = New System.Drawing.Point(284, 39)
        Me.v2player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v2player.Name = "v2player"
        Me.v2player.Size = New System.Drawing.Size(263, 25)
        Me.v2player.TabIndex = 502
        Me.v2player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v2player.Visible = False
        '
        'trade
        '
        Me.trade.Enabled = False
        Me.trade.Location = New System.Drawing.Point(932, 38)
        Me.trade.Margin = New System.Windows.Forms.Padding(4)
        Me.trade.Name = "trade"
        Me.trade.Size = New System.Drawing.Size(100, 148)
        Me.trade.TabIndex = 542
        Me.trade.Text = "TRADE"
        Me.trade.UseVisualStyleBackColor = True
        Me.trade.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(932, 196)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 28)
        Me.Button3.TabIndex = 541
        Me.Button3.Text = "BACK"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'v4notes
        '
        Me.v4notes.Location = New System.Drawing.Point(617, 89)
        Me.v4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.v4notes.Name = "v4notes"
        Me.v4notes.Size = New System.Drawing.Size(301, 22)
        Me.v4notes.TabIndex = 500
        Me.v4notes.Visible = False
        '
        'v4pos
        '
        Me.v4pos.BackColor = System.Drawing.Color.Maroon
        Me.v4pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4pos.ForeColor = System.Drawing.Color.White
        Me.v4pos.Location = New System.Drawing.Point(547, 89)
        Me.v4pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v4pos.Name = "v4pos"
        Me.v4pos.Size = New System.Drawing.Size(72, 25)
        Me.v4pos.TabIndex = 508
        Me.v4pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v4pos.Visible = False
        '
        'h1pos
        '
        Me.h1pos.BackColor = System.Drawing.Color.Maroon
        Me.h1pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1pos.ForeColor = System.Drawing.Color.White
        Me.h1pos.Location = New System.Drawing.Point(547, 127)
        Me.h1pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h1pos.Name = "h1pos"
        Me.h1pos.Size = New System.Drawing.Size(72, 25)
        Me.h1pos.TabIndex = 524
        Me.h1pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h1pos.Visible = False
        '
        'h1notes
        '
        Me.h1notes.Location = New System.Drawing.Point(617, 127)
        Me.h1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.h1notes.Name = "h1notes"
        Me.h1notes.Size = New System.Drawing.Size(301, 22)
        Me.h1notes.TabIndex = 516
        Me.h1notes.Visible = False
        '
        'hnoteslabel
        '
        Me.hnoteslabel.BackColor = System.Drawing.Color.Transparent
        Me.hnoteslabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hnoteslabel.ForeColor = System.Drawing.Color.Black
        Me.hnoteslabel.Location = New System.Drawing.Point(700, 110)
        Me.hnoteslabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hnoteslabel.Name = "hnoteslabel"
        Me.hnoteslabel.Size = New System.Drawing.Size(137, 18)
        Me.hnoteslabel.TabIndex = 540
        Me.hnoteslabel.Text = "notes (editable)"
        Me.hnoteslabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hnoteslabel.Visible = False
        '
        'hposlabel
        '
        Me.hposlabel.BackColor = System.Drawing.Color.Transparent
        Me.hposlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hposlabel.ForeColor = System.Drawing.Color.Black
        Me.hposlabel.Location = New System.Drawing.Point(547, 110)
        Me.hposlabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hposlabel.Name = "hposlabel"
        Me.hposlabel.Size = New System.Drawing.Size(72, 18)
        Me.hposlabel.TabIndex = 539
        Me.hposlabel.Text = "pos"
        Me.hposlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hposlabel.Visible = False
        '
        'hnamelabel
        '
        Me.hnamelabel.BackColor = System.Drawing.Color.Transparent
        Me.hnamelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hnamelabel.ForeColor = System.Drawing.Color.Black
        Me.hnamelabel.Location = New System.Drawing.Point(444, 110)
        Me.hnamelabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hnamelabel.Name = "hnamelabel"
        Me.hnamelabel.Size = New System.Drawing.Size(72, 18)
        Me.hnamelabel.TabIndex = 538
        Me.hnamelabel.Text = "name"
        Me.hnamelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hnamelabel.Visible = False
        '
        'v1player
        '
        Me.v1player.BackColor = System.Drawing.Color.Maroon
        Me.v1player.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1player.ForeColor = System.Drawing.Color.White
        Me.v1player.Location = New System.Drawing.Point(284, 15)
        Me.v1player.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v1player.Name = "v1player"
        Me.v1player.Size = New System.Drawing.Size(263, 25)
        Me.v1player.TabIndex = 501
        Me.v1player.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v1player.Visible = False
        '
        'v1pos
        '
        Me.v1pos.BackColor = System.Drawing.Color.Maroon
        Me.v1pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1pos.ForeColor = System.Drawing.Color.White
        Me.v1pos.Location = New System.Drawing.Point(547, 15)
        Me.v1pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v1pos.Name = "v1pos"
        Me.v1pos.Size = New System.Drawing.Size(72, 25)
        Me.v1pos.TabIndex = 505
        Me.v1pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v1pos.Visible = False
        '
        'v1notes
        '
        Me.v1notes.Location = New System.Drawing.Point(617, 15)
        Me.v1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.v1notes.Name = "v1notes"
        Me.v1notes.Size = New System.Drawing.Size(301, 22)
        Me.v1notes.TabIndex = 497
        Me.v1notes.Visible = False
        '
        'vnoteslabel
        '
        Me.vnoteslabel.BackColor = System.Drawing.Color.Transparent
        Me.vnoteslabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vnoteslabel.ForeColor = System.Drawing.Color.Black
        Me.vnoteslabel.Location = New System.Drawing.Point(700, -4)
        Me.vnoteslabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vnoteslabel.Name = "vnoteslabel"
        Me.vnoteslabel.Size = New System.Drawing.Size(137, 18)
        Me.vnoteslabel.TabIndex = 537
        Me.vnoteslabel.Text = "notes (editable)"
        Me.vnoteslabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vnoteslabel.Visible = False
        '
        'vposlabel
        '
        Me.vposlabel.BackColor = System.Drawing.Color.Transparent
        Me.vposlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vposlabel.ForeColor = System.Drawing.Color.Black
        Me.vposlabel.Location = New System.Drawing.Point(547, -4)
        Me.vposlabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vposlabel.Name = "vposlabel"
        Me.vposlabel.Size = New System.Drawing.Size(72, 18)
        Me.vposlabel.TabIndex = 536
        Me.vposlabel.Text = "pos"
        Me.vposlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vposlabel.Visible = False
        '
        'vnamelabel
        '
        Me.vnamelabel.BackColor = System.Drawing.Color.Transparent
        Me.vnamelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vnamelabel.ForeColor = System.Drawing.Color.Black
        Me.vnamelabel.Location = New System.Drawing.Point(444, -4)
        Me.vnamelabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vnamelabel.Name = "vnamelabel"
        Me.vnamelabel.Size = New System.Drawing.Size(72, 18)
        Me.vnamelabel.TabIndex = 535
        Me.vnamelabel.Text = "name"
        Me.vnamelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vnamelabel.Visible = False
        '
        'hreceivestop
        '
        Me.hreceivestop.BackColor = System.Drawing.Color.Maroon
        Me.hreceivestop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hreceivestop.ForeColor = System.Drawing.Color.White
        Me.hreceivestop.Location = New System.Drawing.Point(8, 126)
        Me.hreceivestop.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hreceivestop.Name = "hreceivestop"
        Me.hreceivestop.Size = New System.Drawing.Size(197, 39)
        Me.hreceivestop.TabIndex = 528
        Me.hreceivestop.Text = "Wilkes-Barre Scranton"
        Me.hreceivestop.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.hreceivestop.Visible = False
        '
        'hreceivesbot
        '
        Me.hreceivesbot.BackColor = System.Drawing.Color.Maroon
        Me.hreceivesbot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hreceivesbot.ForeColor = System.Drawing.Color.White
        Me.hreceivesbot.Location = New System.Drawing.Point(8, 186)
        Me.hreceivesbot.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hreceivesbot.Name = "hreceivesbot"
        Me.hreceivesbot.Size = New System.Drawing.Size(197, 41)
        Me.hreceivesbot.TabIndex = 533
        Me.hreceivesbot.Text = "Receives"
        Me.hreceivesbot.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.hreceivesbot.Visible = False
        '
        'hreceivesaccent
        '
        Me.hreceivesaccent.BackColor = System.Drawing.Color.SpringGreen
        Me.hreceivesaccent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hreceivesaccent.ForeColor = System.Drawing.Color.White
        Me.hreceivesaccent.Location = New System.Drawing.Point(3, 122)
        Me.hreceivesaccent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hreceivesaccent.Name = "hreceivesaccent"
        Me.hreceivesaccent.Size = New System.Drawing.Size(211, 110)
        Me.hreceivesaccent.TabIndex = 534
        Me.hreceivesaccent.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.hreceivesaccent.Visible = False
        '
        'h4remove
        '
        Me.h4remove.BackColor = System.Drawing.Color.Transparent
        Me.h4remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h4remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h4remove.ForeColor = System.Drawing.Color.DarkRed
        Me.h4remove.Location = New System.Drawing.Point(215, 199)
        Me.h4remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h4remove.Name = "h4remove"
        Me.h4remove.Size = New System.Drawing.Size(72, 25)
        Me.h4remove.TabIndex = 532
        Me.h4remove.Text = "remove"
        Me.h4remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h4remove.Visible = False
        '
        'h3remove
        '
        Me.h3remove.BackColor = System.Drawing.Color.Transparent
        Me.h3remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h3remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h3remove.ForeColor = System.Drawing.Color.DarkRed
        Me.h3remove.Location = New System.Drawing.Point(215, 175)
        Me.h3remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h3remove.Name = "h3remove"
        Me.h3remove.Size = New System.Drawing.Size(72, 25)
        Me.h3remove.TabIndex = 531
        Me.h3remove.Text = "remove"
        Me.h3remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h3remove.Visible = False
        '
        'h2remove
        '
        Me.h2remove.BackColor = System.Drawing.Color.Transparent
        Me.h2remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h2remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2remove.ForeColor = System.Drawing.Color.DarkRed
        Me.h2remove.Location = New System.Drawing.Point(215, 150)
        Me.h2remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h2remove.Name = "h2remove"
        Me.h2remove.Size = New System.Drawing.Size(72, 25)
        Me.h2remove.TabIndex = 530
        Me.h2remove.Text = "remove"
        Me.h2remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h2remove.Visible = False
        '
        'h1remove
        '
        Me.h1remove.BackColor = System.Drawing.Color.Transparent
        Me.h1remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h1remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1remove.ForeColor = System.Drawing.Color.DarkRed
        Me.h1remove.Location = New System.Drawing.Point(215, 126)
        Me.h1remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h1remove.Name = "h1remove"
        Me.h1remove.Size = New System.Drawing.Size(72, 25)
        Me.h1remove.TabIndex = 529
        Me.h1remove.Text = "remove"
        Me.h1remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h1remove.Visible = False
        '
        'h4pos
        '
        Me.h4pos.BackColor = System.Drawing.Color.Maroon
        Me.h4pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h4pos.ForeColor = System.Drawing.Color.White
        Me.h4pos.Location = New System.Drawing.Point(547, 201)
        Me.h4pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h4pos.Name = "h4pos"
        Me.h4pos.Size = New System.Drawing.Size(72, 25)
        Me.h4pos.TabIndex = 527
        Me.h4pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h4pos.Visible = False
        '
        'h3pos
        '
        Me.h3pos.BackColor = System.Drawing.Color.Maroon
        Me.h3pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h3pos.ForeColor = System.Drawing.Color.White
        Me.h3pos.Location = New System.Drawing.Point(547, 176)
        Me.h3pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h3pos.Name = "h3pos"
        Me.h3pos.Size = New System.Drawing.Size(72, 25)
        Me.h3pos.TabIndex = 526
        Me.h3pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h3pos.Visible = False
        '
        'h2pos
        '
        Me.h2pos.BackColor = System.Drawing.Color.Maroon
        Me.h2pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2pos.ForeColor = System.Drawing.Color.White
        Me.h2pos.Location = New System.Drawing.Point(547, 151)
        Me.h2pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.h2pos.Name = "h2pos"
        Me.h2pos.Size = New System.Drawing.Size(72, 25)
        Me.h2pos.TabIndex = 525
        Me.h2pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.h2pos.Visible = False
        '
        'h4notes
        '
        Me.h4notes.Location = New System.Drawing.Point(617, 201)
        Me.h4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.h4notes.Name = "h4notes"
        Me.h4notes.Size = New System.Drawing.Size(301, 22)
        Me.h4notes.TabIndex = 519
        Me.h4notes.Visible = False
        '
        'h3notes
        '
        Me.h3notes.Location = New System.Drawing.Point(617, 176)
        Me.h3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.h3notes.Name = "h3notes"
        Me.h3notes.Size = New System.Drawing.Size(301, 22)
        Me.h3notes.TabIndex = 518
        Me.h3notes.Visible = False
        '
        'h2notes
        '
        Me.h2notes.Location = New System.Drawing.Point(617, 151)
        Me.h2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.h2notes.Name = "h2notes"
        Me.h2notes.Size = New System.Drawing.Size(301, 22)
        Me.h2notes.TabIndex = 517
        Me.h2notes.Visible = False
        '
        'vreceivestop
        '
        Me.vreceivestop.BackColor = System.Drawing.Color.Maroon
        Me.vreceivestop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vreceivestop.ForeColor = System.Drawing.Color.White
        Me.vreceivestop.Location = New System.Drawing.Point(8, 9)
        Me.vreceivestop.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vreceivestop.Name = "vreceivestop"
        Me.vreceivestop.Size = New System.Drawing.Size(197, 39)
        Me.vreceivestop.TabIndex = 509
        Me.vreceivestop.Text = "Wilkes-Barre Scranton"
        Me.vreceivestop.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.vreceivestop.Visible = False
        '
        'vreceivesbot
        '
        Me.vreceivesbot.BackColor = System.Drawing.Color.Maroon
        Me.vreceivesbot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vreceivesbot.ForeColor = System.Drawing.Color.White
        Me.vreceivesbot.Location = New System.Drawing.Point(8, 69)
        Me.vreceivesbot.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vreceivesbot.Name = "vreceivesbot"
        Me.vreceivesbot.Size = New System.Drawing.Size(197, 41)
        Me.vreceivesbot.TabIndex = 514
        Me.vreceivesbot.Text = "Receives"
        Me.vreceivesbot.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.vreceivesbot.Visible = False
        '
        'vreceivesaccent
        '
        Me.vreceivesaccent.BackColor = System.Drawing.Color.SpringGreen
        Me.vreceivesaccent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vreceivesaccent.ForeColor = System.Drawing.Color.White
        Me.vreceivesaccent.Location = New System.Drawing.Point(3, 5)
        Me.vreceivesaccent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.vreceivesaccent.Name = "vreceivesaccent"
        Me.vreceivesaccent.Size = New System.Drawing.Size(211, 110)
        Me.vreceivesaccent.TabIndex = 515
        Me.vreceivesaccent.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.vreceivesaccent.Visible = False
        '
        'v4remove
        '
        Me.v4remove.BackColor = System.Drawing.Color.Transparent
        Me.v4remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.v4remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4remove.ForeColor = System.Drawing.Color.DarkRed
        Me.v4remove.Location = New System.Drawing.Point(215, 87)
        Me.v4remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v4remove.Name = "v4remove"
        Me.v4remove.Size = New System.Drawing.Size(72, 25)
        Me.v4remove.TabIndex = 513
        Me.v4remove.Text = "remove"
        Me.v4remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v4remove.Visible = False
        '
        'v3remove
        '
        Me.v3remove.BackColor = System.Drawing.Color.Transparent
        Me.v3remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.v3remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3remove.ForeColor = System.Drawing.Color.DarkRed
        Me.v3remove.Location = New System.Drawing.Point(215, 63)
        Me.v3remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v3remove.Name = "v3remove"
        Me.v3remove.Size = New System.Drawing.Size(72, 25)
        Me.v3remove.TabIndex = 512
        Me.v3remove.Text = "remove"
        Me.v3remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v3remove.Visible = False
        '
        'v2remove
        '
        Me.v2remove.BackColor = System.Drawing.Color.Transparent
        Me.v2remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.v2remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2remove.ForeColor = System.Drawing.Color.DarkRed
        Me.v2remove.Location = New System.Drawing.Point(215, 38)
        Me.v2remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v2remove.Name = "v2remove"
        Me.v2remove.Size = New System.Drawing.Size(72, 25)
        Me.v2remove.TabIndex = 511
        Me.v2remove.Text = "remove"
        Me.v2remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v2remove.Visible = False
        '
        'v1remove
        '
        Me.v1remove.BackColor = System.Drawing.Color.Transparent
        Me.v1remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.v1remove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1remove.ForeColor = System.Drawing.Color.DarkRed
        Me.v1remove.Location = New System.Drawing.Point(215, 14)
        Me.v1remove.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v1remove.Name = "v1remove"
        Me.v1remove.Size = New System.Drawing.Size(72, 25)
        Me.v1remove.TabIndex = 510
        Me.v1remove.Text = "remove"
        Me.v1remove.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v1remove.Visible = False
        '
        'v3pos
        '
        Me.v3pos.BackColor = System.Drawing.Color.Maroon
        Me.v3pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3pos.ForeColor = System.Drawing.Color.White
        Me.v3pos.Location = New System.Drawing.Point(547, 64)
        Me.v3pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v3pos.Name = "v3pos"
        Me.v3pos.Size = New System.Drawing.Size(72, 25)
        Me.v3pos.TabIndex = 507
        Me.v3pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v3pos.Visible = False
        '
        'v2pos
        '
        Me.v2pos.BackColor = System.Drawing.Color.Maroon
        Me.v2pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2pos.ForeColor = System.Drawing.Color.White
        Me.v2pos.Location = New System.Drawing.Point(547, 39)
        Me.v2pos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.v2pos.Name = "v2pos"
        Me.v2pos.Size = New System.Drawing.Size(72, 25)
        Me.v2pos.TabIndex = 506
        Me.v2pos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v2pos.Visible = False
        '
        'v3notes
        '
        Me.v3notes.Location = New System.Drawing.Point(617, 64)
        Me.v3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.v3notes.Name = "v3notes"
        Me.v3notes.Size = New System.Drawing.Size(301, 22)
        Me.v3notes.TabIndex = 499
        Me.v3notes.Visible = False
        '
        'v2notes
        '
        Me.v2notes.Location = New System.Drawing.Point(617, 39)
        Me.v2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.v2notes.Name = "v2notes"
        Me.v2notes.Size = New System.Drawing.Size(301, 22)
        Me.v2notes.TabIndex = 498
        Me.v2notes.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'hpanel
        '
        Me.hpanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.hpanel.Controls.Add(Me.createFAFh)
        Me.hpanel.Controls.Add(Me.hnotifier)
        Me.hpanel.Controls.Add(Me.hdatagrid)
        Me.hpanel.Controls.Add(Me.hCreate)
        Me.hpanel.Controls.Add(Me.hSave)
        Me.hpanel.Controls.Add(Me.hload)
        Me.hpanel.Controls.Add(Me.hpositions)
        Me.hpanel.Controls.Add(Me.hteam)
        Me.hpanel.Location = New System.Drawing.Point(-5, 473)
        Me.hpanel.Margin = New System.Windows.Forms.Padding(4)
        Me.hpanel.Name = "hpanel"
        Me.hpanel.Size = New System.Drawing.Size(1090, 236)
        Me.hpanel.TabIndex = 496
        '
        'createFAFh
        '
        Me.createFAFh.BackColor = System.Drawing.Color.PeachPuff
        Me.createFAFh.Controls.Add(Me.Button1)
        Me.createFAFh.Controls.Add(Me.hFAFcreate)
        Me.createFAFh.Controls.Add(Me.Label3)
        Me.createFAFh.Controls.Add(Me.Label4)
        Me.createFAFh.Controls.Add(Me.hFAFLevel)
        Me.createFAFh.Controls.Add(Me.Label5)
        Me.createFAFh.Controls.Add(Me.hFAFname)
        Me.createFAFh.Location = New System.Drawing.Point(1000, 161)
        Me.createFAFh.Margin = New System.Windows.Forms.Padding(4)
        Me.createFAFh.Name = "createFAFh"
        Me.createFAFh.Size = New System.Drawing.Size(1067, 246)
        Me.createFAFh.TabIndex = 2
        Me.createFAFh.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(540, 148)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 502
        Me.Button1.Text = "BACK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'hFAFcreate
        '
        Me.hFAFcreate.Location = New System.Drawing.Point(423, 148)
        Me.hFAFcreate.Margin = New System.Windows.Forms.Padding(4)
        Me.hFAFcreate.Name = "hFAFcreate"
        Me.hFAFcreate.Size = New System.Drawing.Size(100, 28)
        Me.hFAFcreate.TabIndex = 501
        Me.hFAFcreate.Text = "CREATE"
        Me.hFAFcreate.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(655, 70)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(229, 17)
        Me.Label3.TabIndex = 500
        Me.Label3.Text = "Example: ""NFL Free Agency 1"""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(215, 70)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 17)
        Me.Label4.TabIndex = 499
        Me.Label4.Text = "Free Agent File Name:"
        '
        'hFAFLevel
        '
        Me.hFAFLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hFAFLevel.FormattingEnabled = True
        Me.hFAFLevel.Items.AddRange(New Object() {"High Pro", "Low Pro", "Semi-Pro", "College"})
        Me.hFAFLevel.Location = New System.Drawing.Point(405, 103)
        Me.hFAFLevel.Margin = New System.Windows.Forms.Padding(4)
        Me.hFAFLevel.Name = "hFAFLevel"
        Me.hFAFLevel.Size = New System.Drawing.Size(240, 24)
        Me.hFAFLevel.TabIndex = 497
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(275, 106)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 17)
        Me.Label5.TabIndex = 498
        Me.Label5.Text = "League Level:"
        '
        'hFAFname
        '
        Me.hFAFname.Location = New System.Drawing.Point(405, 66)
        Me.hFAFname.Margin = New System.Windows.Forms.Padding(4)
        Me.hFAFname.Name = "hFAFname"
        Me.hFAFname.Size = New System.Drawing.Size(240, 22)
        Me.hFAFname.TabIndex = 0
        '
        'hnotifier
        '
        Me.hnotifier.BackColor = System.Drawing.Color.Black
        Me.hnotifier.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hnotifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hnotifier.ForeColor = System.Drawing.Color.Bisque
        Me.hnotifier.Location = New System.Drawing.Point(21, 217)
        Me.hnotifier.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hnotifier.Name = "hnotifier"
        Me.hnotifier.Size = New System.Drawing.Size(1013, 22)
        Me.hnotifier.TabIndex = 495
        Me.hnotifier.Text = "Push the LOAD button to open a team and manage their players."
        Me.hnotifier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hdatagrid
        '
        Me.hdatagrid.AllowUserToAddRows = False
        Me.hdatagrid.AllowUserToDeleteRows = False
        Me.hdatagrid.AllowUserToResizeColumns = False
        Me.hdatagrid.AllowUserToResizeRows = False
        Me.hdatagrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.hdatagrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.hdatagrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.hdatagrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.hplayerstyle, Me.hplayertackles, Me.hplayerPunt, Me.hplayershortfg, Me.hplayermidfg, Me.hplayerlongfg, Me.hplayerlong, Me.hplayerTB, Me.hplayerrunblock, Me.hplayerpassd, Me.hplayerrund, Me.hplayerblitz, Me.hplayerpassblock, Me.hplayerpass, Me.hplayerAudible, Me.hplayercarries, Me.hplayerrun, Me.hplayerfml, Me.hplayerRecs, Me.hplayerrecrating, Me.hplayerMobile, Me.hplayerKR, Me.hplayerPR, Me.hplayernotes, Me.hplayerexperience})
        Me.hdatagrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hdatagrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.hdatagrid.Location = New System.Drawing.Point(8, 43)
        Me.hdatagrid.Margin = New System.Windows.Forms.Padding(4)
        Me.hdatagrid.MultiSelect = False
        Me.hdatagrid.Name = "hdatagrid"
        Me.hdatagrid.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.hdatagrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.hdatagrid.RowHeadersVisible = False
        Me.hdatagrid.RowHeadersWidth = 51
        Me.hdatagrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.hdatagrid.Size = New System.Drawing.Size(1040, 172)
        Me.hdatagrid.TabIndex = 494
        Me.hdatagrid.Visible = False
        '
        'hCreate
        '
        Me.hCreate.Location = New System.Drawing.Point(788, 6)
        Me.hCreate.Margin = New System.Windows.Forms.Padding(4)
        Me.hCreate.Name = "hCreate"
        Me.hCreate.Size = New System.Drawing.Size(259, 28)
        Me.hCreate.TabIndex = 493
        Me.hCreate.Text = "CREATE NEW FREE AGENT FILE"
        Me.hCreate.UseVisualStyleBackColor = True
        '
        'hSave
        '
        Me.hSave.Enabled = False
        Me.hSave.Location = New System.Drawing.Point(703, 6)
        Me.hSave.Margin = New System.Windows.Forms.Padding(4)
        Me.hSave.Name = "hSave"
        Me.hSave.Size = New System.Drawing.Size(77, 28)
        Me.hSave.TabIndex = 492
        Me.hSave.Text = "SAVE"
        Me.hSave.UseVisualStyleBackColor = True
        '
        'hload
        '
        Me.hload.Location = New System.Drawing.Point(617, 6)
        Me.hload.Margin = New System.Windows.Forms.Padding(4)
        Me.hload.Name = "hload"
        Me.hload.Size = New System.Drawing.Size(77, 28)
        Me.hload.TabIndex = 491
        Me.hload.Text = "LOAD"
        Me.hload.UseVisualStyleBackColor = True
        '
        'hpositions
        '
        Me.hpositions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hpositions.FormattingEnabled = True
        Me.hpositions.Items.AddRange(New Object() {"QB", "RB", "WR", "OL", "DB", "LB", "DL", "K/P", "KR/PR"})
        Me.hpositions.Location = New System.Drawing.Point(516, 7)
        Me.hpositions.Margin = New System.Windows.Forms.Padding(4)
        Me.hpositions.MaxDropDownItems = 30
        Me.hpositions.Name = "hpositions"
        Me.hpositions.Size = New System.Drawing.Size(91, 24)
        Me.hpositions.TabIndex = 490
        Me.hpositions.Visible = False
        '
        'hteam
        '
        Me.hteam.BackColor = System.Drawing.Color.MidnightBlue
        Me.hteam.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hteam.ForeColor = System.Drawing.Color.White
        Me.hteam.Location = New System.Drawing.Point(13, 6)
        Me.hteam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.hteam.Name = "hteam"
        Me.hteam.Size = New System.Drawing.Size(497, 33)
        Me.hteam.TabIndex = 488
        Me.hteam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Starterpanel
        '
        Me.Starterpanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Starterpanel.Controls.Add(Me.cancelSaveButton)
        Me.Starterpanel.Controls.Add(Me.SortMachine)
        Me.Starterpanel.Controls.Add(Me.baseDstarters)
        Me.Starterpanel.Controls.Add(Me.Button8)
        Me.Starterpanel.Controls.Add(Me.editPOS5)
        Me.Starterpanel.Controls.Add(Me.editPOS4)
        Me.Starterpanel.Controls.Add(Me.editPOS3)
        Me.Starterpanel.Controls.Add(Me.editPOS2)
        Me.Starterpanel.Controls.Add(Me.editPOS1)
        Me.Starterpanel.Controls.Add(Me.editNAME5)
        Me.Starterpanel.Controls.Add(Me.editNAME4)
        Me.Starterpanel.Controls.Add(Me.editNAME3)
        Me.Starterpanel.Controls.Add(Me.editNAME2)
        Me.Starterpanel.Controls.Add(Me.editNAME1)
        Me.Starterpanel.Controls.Add(Me.Label212)
        Me.Starterpanel.Controls.Add(Me.DRR)
        Me.Starterpanel.Controls.Add(Me.DPR)
        Me.Starterpanel.Controls.Add(Me.ORR)
        Me.Starterpanel.Controls.Add(Me.OPR)
        Me.Starterpanel.Controls.Add(Me.Label206)
        Me.Starterpanel.Controls.Add(Me.Label207)
        Me.Starterpanel.Controls.Add(Me.Label205)
        Me.Starterpanel.Controls.Add(Me.Label204)
        Me.Starterpanel.Controls.Add(Me.Label196)
        Me.Starterpanel.Controls.Add(Me.Label197)
        Me.Starterpanel.Controls.Add(Me.Label198)
        Me.Starterpanel.Controls.Add(Me.Label199)
        Me.Starterpanel.Controls.Add(Me.PRstarter2)
        Me.Starterpanel.Controls.Add(Me.PRstarter1)
        Me.Starterpanel.Controls.Add(Me.KRstarter2)
        Me.Starterpanel.Controls.Add(Me.KRstarter1)
        Me.Starterpanel.Controls.Add(Me.Label190)
        Me.Starterpanel.Controls.Add(Me.Label191)
        Me.Starterpanel.Controls.Add(Me.Label192)
        Me.Starterpanel.Controls.Add(Me.KOSstarter1)
        Me.Starterpanel.Controls.Add(Me.Pstarter1)
        Me.Starterpanel.Controls.Add(Me.Kstarter1)
        Me.Starterpanel.Controls.Add(Me.nameSTARTERS)
        Me.Starterpanel.Controls.Add(Me.accentSTARTERS)
        Me.Starterpanel.Controls.Add(Me.Label184)
        Me.Starterpanel.Controls.Add(Me.Label185)
        Me.Starterpanel.Controls.Add(Me.Label186)
        Me.Starterpanel.Controls.Add(Me.Label187)
        Me.Starterpanel.Controls.Add(Me.Label180)
        Me.Starterpanel.Controls.Add(Me.Label181)
        Me.Starterpanel.Controls.Add(Me.Label182)
        Me.Starterpanel.Controls.Add(Me.Label183)
        Me.Starterpanel.Controls.Add(Me.Label176)
        Me.Starterpanel.Controls.Add(Me.Label177)
        Me.Starterpanel.Controls.Add(Me.Label178)
        Me.Starterpanel.Controls.Add(Me.Label179)
        Me.Starterpanel.Controls.Add(Me.Label174)
        Me.Starterpanel.Controls.Add(Me.Label175)
        Me.Starterpanel.Controls.Add(Me.Label171)
        Me.Starterpanel.Controls.Add(Me.Label172)
        Me.Starterpanel.Controls.Add(Me.Label173)
        Me.Starterpanel.Controls.Add(Me.Label168)
        Me.Starterpanel.Controls.Add(Me.Label169)
        Me.Starterpanel.Controls.Add(Me.Label170)
        Me.Starterpanel.Controls.Add(Me.Label167)
        Me.Starterpanel.Controls.Add(Me.Label166)
        Me.Starterpanel.Controls.Add(Me.Label165)
        Me.Starterpanel.Controls.Add(Me.DLstarter4)
        Me.Starterpanel.Controls.Add(Me.DLstarter3)
        Me.Starterpanel.Controls.Add(Me.DLstarter2)
        Me.Starterpanel.Controls.Add(Me.DLstarter1)
        Me.Starterpanel.Controls.Add(Me.LBstarter4)
        Me.Starterpanel.Controls.Add(Me.LBstarter3)
        Me.Starterpanel.Controls.Add(Me.LBstarter2)
        Me.Starterpanel.Controls.Add(Me.LBstarter1)
        Me.Starterpanel.Controls.Add(Me.DBstarter4)
        Me.Starterpanel.Controls.Add(Me.DBstarter3)
        Me.Starterpanel.Controls.Add(Me.DBstarter2)
        Me.Starterpanel.Controls.Add(Me.DBstarter1)
        Me.Starterpanel.Controls.Add(Me.OLstarter5)
        Me.Starterpanel.Controls.Add(Me.OLstarter4)
        Me.Starterpanel.Controls.Add(Me.OLstarter3)
        Me.Starterpanel.Controls.Add(Me.OLstarter2)
        Me.Starterpanel.Controls.Add(Me.OLstarter1)
        Me.Starterpanel.Controls.Add(Me.WRstarter3)
        Me.Starterpanel.Controls.Add(Me.WRstarter2)
        Me.Starterpanel.Controls.Add(Me.WRstarter1)
        Me.Starterpanel.Controls.Add(Me.RBstarter2)
        Me.Starterpanel.Controls.Add(Me.RBstarter1)
        Me.Starterpanel.Controls.Add(Me.QBstarter1)
        Me.Starterpanel.Controls.Add(Me.Button4)
        Me.Starterpanel.Location = New System.Drawing.Point(0, 525)
        Me.Starterpanel.Name = "Starterpanel"
        Me.Starterpanel.Size = New System.Drawing.Size(1093, 715)
        Me.Starterpanel.TabIndex = 545
        Me.Starterpanel.Visible = False
        '
        'cancelSaveButton
        '
        Me.cancelSaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancelSaveButton.Location = New System.Drawing.Point(545, 611)
        Me.cancelSaveButton.Margin = New System.Windows.Forms.Padding(4)
        Me.cancelSaveButton.Name = "cancelSaveButton"
        Me.cancelSaveButton.Size = New System.Drawing.Size(227, 49)
        Me.cancelSaveButton.TabIndex = 611
        Me.cancelSaveButton.Text = "CANCEL"
        Me.cancelSaveButton.UseVisualStyleBackColor = True
        '
        'SortMachine
        '
        Me.SortMachine.AllowUserToOrderColumns = True
        Me.SortMachine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SortMachine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnName, Me.ColumnData})
        Me.SortMachine.Location = New System.Drawing.Point(954, 392)
        Me.SortMachine.Margin = New System.Windows.Forms.Padding(4)
        Me.SortMachine.Name = "SortMachine"
        Me.SortMachine.RowHeadersWidth = 51
        Me.SortMachine.Size = New System.Drawing.Size(320, 185)
        Me.SortMachine.TabIndex = 610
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
        Me.baseDstarters.Location = New System.Drawing.Point(760, 530)
        Me.baseDstarters.Margin = New System.Windows.Forms.Padding(4)
        Me.baseDstarters.Name = "baseDstarters"
        Me.baseDstarters.Size = New System.Drawing.Size(227, 24)
        Me.baseDstarters.TabIndex = 528
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(708, 557)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(319, 28)
        Me.Button8.TabIndex = 527
        Me.Button8.Text = "RECOMMENDED STARTERS"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'editPOS5
        '
        Me.editPOS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS5.Location = New System.Drawing.Point(697, 451)
        Me.editPOS5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS5.Name = "editPOS5"
        Me.editPOS5.Size = New System.Drawing.Size(45, 15)
        Me.editPOS5.TabIndex = 609
        Me.editPOS5.Text = "OL"
        Me.editPOS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS5.Visible = False
        '
        'editPOS4
        '
        Me.editPOS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS4.Location = New System.Drawing.Point(697, 424)
        Me.editPOS4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS4.Name = "editPOS4"
        Me.editPOS4.Size = New System.Drawing.Size(45, 15)
        Me.editPOS4.TabIndex = 608
        Me.editPOS4.Text = "OL"
        Me.editPOS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS4.Visible = False
        '
        'editPOS3
        '
        Me.editPOS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS3.Location = New System.Drawing.Point(697, 397)
        Me.editPOS3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS3.Name = "editPOS3"
        Me.editPOS3.Size = New System.Drawing.Size(45, 15)
        Me.editPOS3.TabIndex = 607
        Me.editPOS3.Text = "OL"
        Me.editPOS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS3.Visible = False
        '
        'editPOS2
        '
        Me.editPOS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS2.Location = New System.Drawing.Point(697, 371)
        Me.editPOS2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS2.Name = "editPOS2"
        Me.editPOS2.Size = New System.Drawing.Size(45, 15)
        Me.editPOS2.TabIndex = 606
        Me.editPOS2.Text = "OL"
        Me.editPOS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS2.Visible = False
        '
        'editPOS1
        '
        Me.editPOS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPOS1.Location = New System.Drawing.Point(697, 344)
        Me.editPOS1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.editPOS1.Name = "editPOS1"
        Me.editPOS1.Size = New System.Drawing.Size(45, 15)
        Me.editPOS1.TabIndex = 605
        Me.editPOS1.Text = "OL"
        Me.editPOS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.editPOS1.Visible = False
        '
        'editNAME5
        '
        Me.editNAME5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME5.FormattingEnabled = True
        Me.editNAME5.Location = New System.Drawing.Point(742, 446)
        Me.editNAME5.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME5.Name = "editNAME5"
        Me.editNAME5.Size = New System.Drawing.Size(293, 24)
        Me.editNAME5.TabIndex = 604
        Me.editNAME5.Visible = False
        '
        'editNAME4
        '
        Me.editNAME4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME4.FormattingEnabled = True
        Me.editNAME4.Location = New System.Drawing.Point(742, 419)
        Me.editNAME4.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME4.Name = "editNAME4"
        Me.editNAME4.Size = New System.Drawing.Size(293, 24)
        Me.editNAME4.TabIndex = 603
        Me.editNAME4.Visible = False
        '
        'editNAME3
        '
        Me.editNAME3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME3.FormattingEnabled = True
        Me.editNAME3.Location = New System.Drawing.Point(742, 392)
        Me.editNAME3.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME3.Name = "editNAME3"
        Me.editNAME3.Size = New System.Drawing.Size(293, 24)
        Me.editNAME3.TabIndex = 602
        Me.editNAME3.Visible = False
        '
        'editNAME2
        '
        Me.editNAME2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME2.FormattingEnabled = True
        Me.editNAME2.Location = New System.Drawing.Point(742, 365)
        Me.editNAME2.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME2.Name = "editNAME2"
        Me.editNAME2.Size = New System.Drawing.Size(293, 24)
        Me.editNAME2.TabIndex = 601
        Me.editNAME2.Visible = False
        '
        'editNAME1
        '
        Me.editNAME1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editNAME1.FormattingEnabled = True
        Me.editNAME1.Location = New System.Drawing.Point(742, 338)
        Me.editNAME1.Margin = New System.Windows.Forms.Padding(4)
        Me.editNAME1.Name = "editNAME1"
        Me.editNAME1.Size = New System.Drawing.Size(293, 24)
        Me.editNAME1.TabIndex = 600
        Me.editNAME1.Visible = False
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Maroon
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.White
        Me.Label212.Location = New System.Drawing.Point(689, 510)
        Me.Label212.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(329, 15)
        Me.Label212.TabIndex = 599
        Me.Label212.Text = "DOUBLE CLICK ANY UNIT TO CHANGE STARTERS"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DRR
        '
        Me.DRR.AutoSize = True
        Me.DRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRR.ForeColor = System.Drawing.Color.DarkRed
        Me.DRR.Location = New System.Drawing.Point(965, 299)
        Me.DRR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DRR.Name = "DRR"
        Me.DRR.Size = New System.Drawing.Size(46, 31)
        Me.DRR.TabIndex = 598
        Me.DRR.Text = "70"
        Me.DRR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DPR
        '
        Me.DPR.AutoSize = True
        Me.DPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DPR.ForeColor = System.Drawing.Color.DarkRed
        Me.DPR.Location = New System.Drawing.Point(881, 299)
        Me.DPR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DPR.Name = "DPR"
        Me.DPR.Size = New System.Drawing.Size(46, 31)
        Me.DPR.TabIndex = 597
        Me.DPR.Text = "70"
        Me.DPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ORR
        '
        Me.ORR.AutoSize = True
        Me.ORR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORR.ForeColor = System.Drawing.Color.DarkRed
        Me.ORR.Location = New System.Drawing.Point(801, 299)
        Me.ORR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ORR.Name = "ORR"
        Me.ORR.Size = New System.Drawing.Size(46, 31)
        Me.ORR.TabIndex = 596
        Me.ORR.Text = "70"
        Me.ORR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPR
        '
        Me.OPR.AutoSize = True
        Me.OPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPR.ForeColor = System.Drawing.Color.DarkRed
        Me.OPR.Location = New System.Drawing.Point(717, 299)
        Me.OPR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OPR.Name = "OPR"
        Me.OPR.Size = New System.Drawing.Size(46, 31)
        Me.OPR.TabIndex = 595
        Me.OPR.Text = "70"
        Me.OPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(952, 267)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(71, 30)
        Me.Label206.TabIndex = 594
        Me.Label206.Text = "DEFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & "RUN"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(869, 267)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(71, 30)
        Me.Label207.TabIndex = 593
        Me.Label207.Text = "DEFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PASS"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(788, 267)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(70, 30)
        Me.Label205.TabIndex = 592
        Me.Label205.Text = "OFFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & "RUN"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(705, 267)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(70, 30)
        Me.Label204.TabIndex = 591
        Me.Label204.Text = "OFFENSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PASS"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(700, 237)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(39, 15)
        Me.Label196.TabIndex = 590
        Me.Label196.Text = "PR B"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(700, 205)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(38, 15)
        Me.Label197.TabIndex = 589
        Me.Label197.Text = "PR A"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(700, 173)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(39, 15)
        Me.Label198.TabIndex = 588
        Me.Label198.Text = "KR B"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(700, 141)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(38, 15)
        Me.Label199.TabIndex = 587
        Me.Label199.Text = "KR A"
        '
        'PRstarter2
        '
        Me.PRstarter2.BackColor = System.Drawing.Color.Black
        Me.PRstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRstarter2.ForeColor = System.Drawing.Color.White
        Me.PRstarter2.Location = New System.Drawing.Point(744, 226)
        Me.PRstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PRstarter2.Name = "PRstarter2"
        Me.PRstarter2.Size = New System.Drawing.Size(284, 32)
        Me.PRstarter2.TabIndex = 586
        Me.PRstarter2.Text = "(none)"
        Me.PRstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRstarter1
        '
        Me.PRstarter1.BackColor = System.Drawing.Color.Black
        Me.PRstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRstarter1.ForeColor = System.Drawing.Color.White
        Me.PRstarter1.Location = New System.Drawing.Point(744, 194)
        Me.PRstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PRstarter1.Name = "PRstarter1"
        Me.PRstarter1.Size = New System.Drawing.Size(284, 32)
        Me.PRstarter1.TabIndex = 585
        Me.PRstarter1.Text = "(none)"
        Me.PRstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KRstarter2
        '
        Me.KRstarter2.BackColor = System.Drawing.Color.Black
        Me.KRstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KRstarter2.ForeColor = System.Drawing.Color.White
        Me.KRstarter2.Location = New System.Drawing.Point(744, 162)
        Me.KRstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KRstarter2.Name = "KRstarter2"
        Me.KRstarter2.Size = New System.Drawing.Size(284, 32)
        Me.KRstarter2.TabIndex = 584
        Me.KRstarter2.Text = "(none)"
        Me.KRstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KRstarter1
        '
        Me.KRstarter1.BackColor = System.Drawing.Color.Black
        Me.KRstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KRstarter1.ForeColor = System.Drawing.Color.White
        Me.KRstarter1.Location = New System.Drawing.Point(744, 130)
        Me.KRstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KRstarter1.Name = "KRstarter1"
        Me.KRstarter1.Size = New System.Drawing.Size(284, 32)
        Me.KRstarter1.TabIndex = 583
        Me.KRstarter1.Text = "(none)"
        Me.KRstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(21, 555)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(35, 15)
        Me.Label190.TabIndex = 582
        Me.Label190.Text = "KOS"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(368, 545)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(16, 15)
        Me.Label191.TabIndex = 581
        Me.Label191.Text = "P"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(37, 523)
        Me.Label192.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(16, 15)
        Me.Label192.TabIndex = 580
        Me.Label192.Text = "K"
        '
        'KOSstarter1
        '
        Me.KOSstarter1.BackColor = System.Drawing.Color.Black
        Me.KOSstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOSstarter1.ForeColor = System.Drawing.Color.White
        Me.KOSstarter1.Location = New System.Drawing.Point(60, 543)
        Me.KOSstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KOSstarter1.Name = "KOSstarter1"
        Me.KOSstarter1.Size = New System.Drawing.Size(284, 32)
        Me.KOSstarter1.TabIndex = 579
        Me.KOSstarter1.Text = "(none)"
        Me.KOSstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pstarter1
        '
        Me.Pstarter1.BackColor = System.Drawing.Color.Black
        Me.Pstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstarter1.ForeColor = System.Drawing.Color.White
        Me.Pstarter1.Location = New System.Drawing.Point(392, 534)
        Me.Pstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Pstarter1.Name = "Pstarter1"
        Me.Pstarter1.Size = New System.Drawing.Size(284, 32)
        Me.Pstarter1.TabIndex = 578
        Me.Pstarter1.Text = "(none)"
        Me.Pstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kstarter1
        '
        Me.Kstarter1.BackColor = System.Drawing.Color.Black
        Me.Kstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kstarter1.ForeColor = System.Drawing.Color.White
        Me.Kstarter1.Location = New System.Drawing.Point(60, 511)
        Me.Kstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Kstarter1.Name = "Kstarter1"
        Me.Kstarter1.Size = New System.Drawing.Size(284, 32)
        Me.Kstarter1.TabIndex = 577
        Me.Kstarter1.Text = "(none)"
        Me.Kstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nameSTARTERS
        '
        Me.nameSTARTERS.BackColor = System.Drawing.Color.Black
        Me.nameSTARTERS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameSTARTERS.ForeColor = System.Drawing.Color.White
        Me.nameSTARTERS.Location = New System.Drawing.Point(190, 77)
        Me.nameSTARTERS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.nameSTARTERS.Name = "nameSTARTERS"
        Me.nameSTARTERS.Size = New System.Drawing.Size(667, 33)
        Me.nameSTARTERS.TabIndex = 575
        Me.nameSTARTERS.Text = "Label1"
        Me.nameSTARTERS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'accentSTARTERS
        '
        Me.accentSTARTERS.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.accentSTARTERS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accentSTARTERS.ForeColor = System.Drawing.Color.White
        Me.accentSTARTERS.Location = New System.Drawing.Point(184, 82)
        Me.accentSTARTERS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.accentSTARTERS.Name = "accentSTARTERS"
        Me.accentSTARTERS.Size = New System.Drawing.Size(667, 33)
        Me.accentSTARTERS.TabIndex = 576
        Me.accentSTARTERS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(364, 505)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(25, 15)
        Me.Label184.TabIndex = 574
        Me.Label184.Text = "DL"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(364, 473)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(25, 15)
        Me.Label185.TabIndex = 573
        Me.Label185.Text = "DL"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(364, 441)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(25, 15)
        Me.Label186.TabIndex = 572
        Me.Label186.Text = "DL"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(364, 409)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(25, 15)
        Me.Label187.TabIndex = 571
        Me.Label187.Text = "DL"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(364, 370)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(24, 15)
        Me.Label180.TabIndex = 570
        Me.Label180.Text = "LB"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(364, 338)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(24, 15)
        Me.Label181.TabIndex = 569
        Me.Label181.Text = "LB"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(364, 306)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(24, 15)
        Me.Label182.TabIndex = 568
        Me.Label182.Text = "LB"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(364, 274)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(24, 15)
        Me.Label183.TabIndex = 567
        Me.Label183.Text = "LB"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(364, 234)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(26, 15)
        Me.Label176.TabIndex = 566
        Me.Label176.Text = "DB"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(364, 202)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(26, 15)
        Me.Label177.TabIndex = 565
        Me.Label177.Text = "DB"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(364, 170)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(26, 15)
        Me.Label178.TabIndex = 564
        Me.Label178.Text = "DB"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(364, 138)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(26, 15)
        Me.Label179.TabIndex = 563
        Me.Label179.Text = "DB"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(33, 482)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(25, 15)
        Me.Label174.TabIndex = 562
        Me.Label174.Text = "OL"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(33, 451)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(25, 15)
        Me.Label175.TabIndex = 561
        Me.Label175.Text = "OL"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(33, 419)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(25, 15)
        Me.Label171.TabIndex = 560
        Me.Label171.Text = "OL"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(33, 387)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(25, 15)
        Me.Label172.TabIndex = 559
        Me.Label172.Text = "OL"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(33, 355)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(25, 15)
        Me.Label173.TabIndex = 558
        Me.Label173.Text = "OL"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(10, 316)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(42, 15)
        Me.Label168.TabIndex = 557
        Me.Label168.Text = "WR C"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(12, 284)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(42, 15)
        Me.Label169.TabIndex = 556
        Me.Label169.Text = "WR B"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(12, 252)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(41, 15)
        Me.Label170.TabIndex = 555
        Me.Label170.Text = "WR A"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(16, 207)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(39, 15)
        Me.Label167.TabIndex = 554
        Me.Label167.Text = "RB B"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(16, 175)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(38, 15)
        Me.Label166.TabIndex = 553
        Me.Label166.Text = "RB A"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(30, 138)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(26, 15)
        Me.Label165.TabIndex = 552
        Me.Label165.Text = "QB"
        '
        'DLstarter4
        '
        Me.DLstarter4.BackColor = System.Drawing.Color.Black
        Me.DLstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter4.ForeColor = System.Drawing.Color.White
        Me.DLstarter4.Location = New System.Drawing.Point(392, 494)
        Me.DLstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter4.Name = "DLstarter4"
        Me.DLstarter4.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter4.TabIndex = 551
        Me.DLstarter4.Text = "(none)"
        Me.DLstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DLstarter3
        '
        Me.DLstarter3.BackColor = System.Drawing.Color.Black
        Me.DLstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter3.ForeColor = System.Drawing.Color.White
        Me.DLstarter3.Location = New System.Drawing.Point(392, 462)
        Me.DLstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter3.Name = "DLstarter3"
        Me.DLstarter3.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter3.TabIndex = 550
        Me.DLstarter3.Text = "(none)"
        Me.DLstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DLstarter2
        '
        Me.DLstarter2.BackColor = System.Drawing.Color.Black
        Me.DLstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter2.ForeColor = System.Drawing.Color.White
        Me.DLstarter2.Location = New System.Drawing.Point(392, 430)
        Me.DLstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter2.Name = "DLstarter2"
        Me.DLstarter2.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter2.TabIndex = 549
        Me.DLstarter2.Text = "(none)"
        Me.DLstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DLstarter1
        '
        Me.DLstarter1.BackColor = System.Drawing.Color.Black
        Me.DLstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLstarter1.ForeColor = System.Drawing.Color.White
        Me.DLstarter1.Location = New System.Drawing.Point(392, 398)
        Me.DLstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DLstarter1.Name = "DLstarter1"
        Me.DLstarter1.Size = New System.Drawing.Size(284, 32)
        Me.DLstarter1.TabIndex = 548
        Me.DLstarter1.Text = "(none)"
        Me.DLstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter4
        '
        Me.LBstarter4.BackColor = System.Drawing.Color.Black
        Me.LBstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter4.ForeColor = System.Drawing.Color.White
        Me.LBstarter4.Location = New System.Drawing.Point(392, 359)
        Me.LBstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter4.Name = "LBstarter4"
        Me.LBstarter4.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter4.TabIndex = 547
        Me.LBstarter4.Text = "(none)"
        Me.LBstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter3
        '
        Me.LBstarter3.BackColor = System.Drawing.Color.Black
        Me.LBstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter3.ForeColor = System.Drawing.Color.White
        Me.LBstarter3.Location = New System.Drawing.Point(392, 327)
        Me.LBstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter3.Name = "LBstarter3"
        Me.LBstarter3.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter3.TabIndex = 546
        Me.LBstarter3.Text = "(none)"
        Me.LBstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter2
        '
        Me.LBstarter2.BackColor = System.Drawing.Color.Black
        Me.LBstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter2.ForeColor = System.Drawing.Color.White
        Me.LBstarter2.Location = New System.Drawing.Point(392, 295)
        Me.LBstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter2.Name = "LBstarter2"
        Me.LBstarter2.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter2.TabIndex = 545
        Me.LBstarter2.Text = "(none)"
        Me.LBstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBstarter1
        '
        Me.LBstarter1.BackColor = System.Drawing.Color.Black
        Me.LBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBstarter1.ForeColor = System.Drawing.Color.White
        Me.LBstarter1.Location = New System.Drawing.Point(392, 263)
        Me.LBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBstarter1.Name = "LBstarter1"
        Me.LBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.LBstarter1.TabIndex = 544
        Me.LBstarter1.Text = "(none)"
        Me.LBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter4
        '
        Me.DBstarter4.BackColor = System.Drawing.Color.Black
        Me.DBstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter4.ForeColor = System.Drawing.Color.White
        Me.DBstarter4.Location = New System.Drawing.Point(392, 223)
        Me.DBstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter4.Name = "DBstarter4"
        Me.DBstarter4.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter4.TabIndex = 543
        Me.DBstarter4.Text = "(none)"
        Me.DBstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter3
        '
        Me.DBstarter3.BackColor = System.Drawing.Color.Black
        Me.DBstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter3.ForeColor = System.Drawing.Color.White
        Me.DBstarter3.Location = New System.Drawing.Point(392, 191)
        Me.DBstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter3.Name = "DBstarter3"
        Me.DBstarter3.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter3.TabIndex = 542
        Me.DBstarter3.Text = "(none)"
        Me.DBstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter2
        '
        Me.DBstarter2.BackColor = System.Drawing.Color.Black
        Me.DBstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter2.ForeColor = System.Drawing.Color.White
        Me.DBstarter2.Location = New System.Drawing.Point(392, 159)
        Me.DBstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter2.Name = "DBstarter2"
        Me.DBstarter2.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter2.TabIndex = 541
        Me.DBstarter2.Text = "(none)"
        Me.DBstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBstarter1
        '
        Me.DBstarter1.BackColor = System.Drawing.Color.Black
        Me.DBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBstarter1.ForeColor = System.Drawing.Color.White
        Me.DBstarter1.Location = New System.Drawing.Point(392, 127)
        Me.DBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DBstarter1.Name = "DBstarter1"
        Me.DBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.DBstarter1.TabIndex = 540
        Me.DBstarter1.Text = "(none)"
        Me.DBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter5
        '
        Me.OLstarter5.BackColor = System.Drawing.Color.Black
        Me.OLstarter5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter5.ForeColor = System.Drawing.Color.White
        Me.OLstarter5.Location = New System.Drawing.Point(60, 472)
        Me.OLstarter5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter5.Name = "OLstarter5"
        Me.OLstarter5.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter5.TabIndex = 539
        Me.OLstarter5.Text = "(none)"
        Me.OLstarter5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter4
        '
        Me.OLstarter4.BackColor = System.Drawing.Color.Black
        Me.OLstarter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter4.ForeColor = System.Drawing.Color.White
        Me.OLstarter4.Location = New System.Drawing.Point(60, 440)
        Me.OLstarter4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter4.Name = "OLstarter4"
        Me.OLstarter4.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter4.TabIndex = 538
        Me.OLstarter4.Text = "(none)"
        Me.OLstarter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter3
        '
        Me.OLstarter3.BackColor = System.Drawing.Color.Black
        Me.OLstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter3.ForeColor = System.Drawing.Color.White
        Me.OLstarter3.Location = New System.Drawing.Point(60, 408)
        Me.OLstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter3.Name = "OLstarter3"
        Me.OLstarter3.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter3.TabIndex = 537
        Me.OLstarter3.Text = "(none)"
        Me.OLstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter2
        '
        Me.OLstarter2.BackColor = System.Drawing.Color.Black
        Me.OLstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter2.ForeColor = System.Drawing.Color.White
        Me.OLstarter2.Location = New System.Drawing.Point(60, 376)
        Me.OLstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter2.Name = "OLstarter2"
        Me.OLstarter2.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter2.TabIndex = 536
        Me.OLstarter2.Text = "(none)"
        Me.OLstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLstarter1
        '
        Me.OLstarter1.BackColor = System.Drawing.Color.Black
        Me.OLstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLstarter1.ForeColor = System.Drawing.Color.White
        Me.OLstarter1.Location = New System.Drawing.Point(60, 344)
        Me.OLstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLstarter1.Name = "OLstarter1"
        Me.OLstarter1.Size = New System.Drawing.Size(284, 32)
        Me.OLstarter1.TabIndex = 535
        Me.OLstarter1.Text = "(none)"
        Me.OLstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WRstarter3
        '
        Me.WRstarter3.BackColor = System.Drawing.Color.Black
        Me.WRstarter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRstarter3.ForeColor = System.Drawing.Color.White
        Me.WRstarter3.Location = New System.Drawing.Point(60, 305)
        Me.WRstarter3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WRstarter3.Name = "WRstarter3"
        Me.WRstarter3.Size = New System.Drawing.Size(284, 32)
        Me.WRstarter3.TabIndex = 534
        Me.WRstarter3.Text = "(none)"
        Me.WRstarter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WRstarter2
        '
        Me.WRstarter2.BackColor = System.Drawing.Color.Black
        Me.WRstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRstarter2.ForeColor = System.Drawing.Color.White
        Me.WRstarter2.Location = New System.Drawing.Point(60, 273)
        Me.WRstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WRstarter2.Name = "WRstarter2"
        Me.WRstarter2.Size = New System.Drawing.Size(284, 32)
        Me.WRstarter2.TabIndex = 533
        Me.WRstarter2.Text = "(none)"
        Me.WRstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WRstarter1
        '
        Me.WRstarter1.BackColor = System.Drawing.Color.Black
        Me.WRstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRstarter1.ForeColor = System.Drawing.Color.White
        Me.WRstarter1.Location = New System.Drawing.Point(60, 241)
        Me.WRstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.WRstarter1.Name = "WRstarter1"
        Me.WRstarter1.Size = New System.Drawing.Size(284, 32)
        Me.WRstarter1.TabIndex = 532
        Me.WRstarter1.Text = "(none)"
        Me.WRstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBstarter2
        '
        Me.RBstarter2.BackColor = System.Drawing.Color.Black
        Me.RBstarter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBstarter2.ForeColor = System.Drawing.Color.White
        Me.RBstarter2.Location = New System.Drawing.Point(60, 201)
        Me.RBstarter2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RBstarter2.Name = "RBstarter2"
        Me.RBstarter2.Size = New System.Drawing.Size(284, 32)
        Me.RBstarter2.TabIndex = 531
        Me.RBstarter2.Text = "(none)"
        Me.RBstarter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBstarter1
        '
        Me.RBstarter1.BackColor = System.Drawing.Color.Black
        Me.RBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBstarter1.ForeColor = System.Drawing.Color.White
        Me.RBstarter1.Location = New System.Drawing.Point(60, 169)
        Me.RBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RBstarter1.Name = "RBstarter1"
        Me.RBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.RBstarter1.TabIndex = 530
        Me.RBstarter1.Text = "(none)"
        Me.RBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QBstarter1
        '
        Me.QBstarter1.BackColor = System.Drawing.Color.Black
        Me.QBstarter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QBstarter1.ForeColor = System.Drawing.Color.White
        Me.QBstarter1.Location = New System.Drawing.Point(60, 130)
        Me.QBstarter1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QBstarter1.Name = "QBstarter1"
        Me.QBstarter1.Size = New System.Drawing.Size(284, 32)
        Me.QBstarter1.TabIndex = 529
        Me.QBstarter1.Text = "(none)"
        Me.QBstarter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(310, 611)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(227, 49)
        Me.Button4.TabIndex = 493
        Me.Button4.Text = "SAVE"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Playername
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.Playername.DefaultCellStyle = DataGridViewCellStyle5
        Me.Playername.HeaderText = "NAME"
        Me.Playername.MinimumWidth = 6
        Me.Playername.Name = "Playername"
        Me.Playername.ReadOnly = True
        Me.Playername.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Playername.ToolTipText = "Player name"
        Me.Playername.Width = 170
        '
        'playerstyle
        '
        Me.playerstyle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerstyle.DefaultCellStyle = DataGridViewCellStyle6
        Me.playerstyle.HeaderText = "STYLE"
        Me.playerstyle.MinimumWidth = 6
        Me.playerstyle.Name = "playerstyle"
        Me.playerstyle.ReadOnly = True
        Me.playerstyle.ToolTipText = "Player style"
        Me.playerstyle.Width = 78
        '
        'playertackles
        '
        Me.playertackles.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playertackles.DefaultCellStyle = DataGridViewCellStyle7
        Me.playertackles.HeaderText = "TACKLES"
        Me.playertackles.MinimumWidth = 6
        Me.playertackles.Name = "playertackles"
        Me.playertackles.ReadOnly = True
        Me.playertackles.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playertackles.Width = 60
        '
        'playerPunt
        '
        Me.playerPunt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerPunt.DefaultCellStyle = DataGridViewCellStyle8
        Me.playerPunt.HeaderText = "PUNT"
        Me.playerPunt.MinimumWidth = 6
        Me.playerPunt.Name = "playerPunt"
        Me.playerPunt.ReadOnly = True
        Me.playerPunt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerPunt.ToolTipText = "Punt rating"
        Me.playerPunt.Width = 44
        '
        'playershortfg
        '
        Me.playershortfg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playershortfg.DefaultCellStyle = DataGridViewCellStyle9
        Me.playershortfg.HeaderText = "<30 FG"
        Me.playershortfg.MinimumWidth = 6
        Me.playershortfg.Name = "playershortfg"
        Me.playershortfg.ReadOnly = True
        Me.playershortfg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playershortfg.ToolTipText = "Short FG rating"
        Me.playershortfg.Width = 55
        '
        'playermidfg
        '
        Me.playermidfg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playermidfg.DefaultCellStyle = DataGridViewCellStyle10
        Me.playermidfg.HeaderText = "30-49 FG"
        Me.playermidfg.MinimumWidth = 6
        Me.playermidfg.Name = "playermidfg"
        Me.playermidfg.ReadOnly = True
        Me.playermidfg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playermidfg.ToolTipText = "Mid FG rating"
        Me.playermidfg.Width = 63
        '
        'playerlongfg
        '
        Me.playerlongfg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerlongfg.DefaultCellStyle = DataGridViewCellStyle11
        Me.playerlongfg.HeaderText = "50+ FG"
        Me.playerlongfg.MinimumWidth = 6
        Me.playerlongfg.Name = "playerlongfg"
        Me.playerlongfg.ReadOnly = True
        Me.playerlongfg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerlongfg.ToolTipText = "Long FG rating"
        Me.playerlongfg.Width = 55
        '
        'playerlong
        '
        Me.playerlong.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerlong.DefaultCellStyle = DataGridViewCellStyle12
        Me.playerlong.HeaderText = "LONG"
        Me.playerlong.MinimumWidth = 6
        Me.playerlong.Name = "playerlong"
        Me.playerlong.ReadOnly = True
        Me.playerlong.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerlong.ToolTipText = "Estimated long FG"
        Me.playerlong.Width = 46
        '
        'playerTB
        '
        Me.playerTB.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerTB.DefaultCellStyle = DataGridViewCellStyle13
        Me.playerTB.HeaderText = "TB %"
        Me.playerTB.MinimumWidth = 6
        Me.playerTB.Name = "playerTB"
        Me.playerTB.ReadOnly = True
        Me.playerTB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerTB.ToolTipText = "Touchback percentage"
        Me.playerTB.Width = 45
        '
        'playerrunblock
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerrunblock.DefaultCellStyle = DataGridViewCellStyle14
        Me.playerrunblock.HeaderText = "RUN BLOCK"
        Me.playerrunblock.MinimumWidth = 6
        Me.playerrunblock.Name = "playerrunblock"
        Me.playerrunblock.ReadOnly = True
        Me.playerrunblock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerrunblock.ToolTipText = "Run block rating"
        Me.playerrunblock.Width = 110
        '
        'playerpassD
        '
        Me.playerpassD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerpassD.DefaultCellStyle = DataGridViewCellStyle15
        Me.playerpassD.HeaderText = "PASS D"
        Me.playerpassD.MinimumWidth = 6
        Me.playerpassD.Name = "playerpassD"
        Me.playerpassD.ReadOnly = True
        Me.playerpassD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerpassD.ToolTipText = "Pass defense rating"
        Me.playerpassD.Width = 53
        '
        'playerrunD
        '
        Me.playerrunD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerrunD.DefaultCellStyle = DataGridViewCellStyle16
        Me.playerrunD.HeaderText = "RUN D"
        Me.playerrunD.MinimumWidth = 6
        Me.playerrunD.Name = "playerrunD"
        Me.playerrunD.ReadOnly = True
        Me.playerrunD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerrunD.ToolTipText = "Run defense rating"
        Me.playerrunD.Width = 48
        '
        'playerblitz
        '
        Me.playerblitz.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerblitz.DefaultCellStyle = DataGridViewCellStyle17
        Me.playerblitz.HeaderText = "BLITZ"
        Me.playerblitz.MinimumWidth = 6
        Me.playerblitz.Name = "playerblitz"
        Me.playerblitz.ReadOnly = True
        Me.playerblitz.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerblitz.ToolTipText = "Blitz rating"
        Me.playerblitz.Width = 41
        '
        'playerpassblock
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerpassblock.DefaultCellStyle = DataGridViewCellStyle18
        Me.playerpassblock.HeaderText = "PASS BLOCK"
        Me.playerpassblock.MinimumWidth = 6
        Me.playerpassblock.Name = "playerpassblock"
        Me.playerpassblock.ReadOnly = True
        Me.playerpassblock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerpassblock.ToolTipText = "Pass block rating"
        Me.playerpassblock.Width = 110
        '
        'playerPass
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerPass.DefaultCellStyle = DataGridViewCellStyle19
        Me.playerPass.FillWeight = 80.0!
        Me.playerPass.HeaderText = "PASS RAT"
        Me.playerPass.MinimumWidth = 6
        Me.playerPass.Name = "playerPass"
        Me.playerPass.ReadOnly = True
        Me.playerPass.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerPass.ToolTipText = "Passer rating"
        Me.playerPass.Width = 70
        '
        'playerAudible
        '
        Me.playerAudible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerAudible.DefaultCellStyle = DataGridViewCellStyle20
        Me.playerAudible.HeaderText = "AUD"
        Me.playerAudible.MinimumWidth = 6
        Me.playerAudible.Name = "playerAudible"
        Me.playerAudible.ReadOnly = True
        Me.playerAudible.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerAudible.ToolTipText = "Audible rating"
        Me.playerAudible.Width = 40
        '
        'playercarries
        '
        Me.playercarries.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playercarries.DefaultCellStyle = DataGridViewCellStyle21
        Me.playercarries.HeaderText = "CAR"
        Me.playercarries.MinimumWidth = 6
        Me.playercarries.Name = "playercarries"
        Me.playercarries.ReadOnly = True
        Me.playercarries.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playercarries.ToolTipText = "Carries"
        Me.playercarries.Width = 40
        '
        'playerRun
        '
        Me.playerRun.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerRun.DefaultCellStyle = DataGridViewCellStyle22
        Me.playerRun.HeaderText = "RUN RAT"
        Me.playerRun.MinimumWidth = 6
        Me.playerRun.Name = "playerRun"
        Me.playerRun.ReadOnly = True
        Me.playerRun.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerRun.ToolTipText = "Run rating"
        Me.playerRun.Width = 63
        '
        'playerfml
        '
        Me.playerfml.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerfml.DefaultCellStyle = DataGridViewCellStyle23
        Me.playerfml.HeaderText = "FML"
        Me.playerfml.MinimumWidth = 6
        Me.playerfml.Name = "playerfml"
        Me.playerfml.ReadOnly = True
        Me.playerfml.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerfml.ToolTipText = "Fumbles lost"
        Me.playerfml.Width = 33
        '
        'playerRecs
        '
        Me.playerRecs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerRecs.DefaultCellStyle = DataGridViewCellStyle24
        Me.playerRecs.HeaderText = "REC"
        Me.playerRecs.MinimumWidth = 6
        Me.playerRecs.Name = "playerRecs"
        Me.playerRecs.ReadOnly = True
        Me.playerRecs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerRecs.ToolTipText = "Receptions"
        Me.playerRecs.Width = 40
        '
        'playerrecrating
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerrecrating.DefaultCellStyle = DataGridViewCellStyle25
        Me.playerrecrating.HeaderText = "REC RAT"
        Me.playerrecrating.MinimumWidth = 6
        Me.playerrecrating.Name = "playerrecrating"
        Me.playerrecrating.ReadOnly = True
        Me.playerrecrating.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerrecrating.ToolTipText = "Receiver rating"
        Me.playerrecrating.Width = 60
        '
        'playerMobile
        '
        Me.playerMobile.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerMobile.DefaultCellStyle = DataGridViewCellStyle26
        Me.playerMobile.HeaderText = "MOB"
        Me.playerMobile.MinimumWidth = 6
        Me.playerMobile.Name = "playerMobile"
        Me.playerMobile.ReadOnly = True
        Me.playerMobile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerMobile.ToolTipText = "Is player a mobile QB?"
        Me.playerMobile.Width = 40
        '
        'playerKR
        '
        Me.playerKR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerKR.DefaultCellStyle = DataGridViewCellStyle27
        Me.playerKR.HeaderText = "KR"
        Me.playerKR.MinimumWidth = 6
        Me.playerKR.Name = "playerKR"
        Me.playerKR.ReadOnly = True
        Me.playerKR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerKR.ToolTipText = "Kick return rating"
        Me.playerKR.Width = 34
        '
        'playerPR
        '
        Me.playerPR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerPR.DefaultCellStyle = DataGridViewCellStyle28
        Me.playerPR.HeaderText = "PR"
        Me.playerPR.MinimumWidth = 6
        Me.playerPR.Name = "playerPR"
        Me.playerPR.ReadOnly = True
        Me.playerPR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerPR.ToolTipText = "Punt return rating"
        Me.playerPR.Width = 34
        '
        'playerNotes
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.playerNotes.DefaultCellStyle = DataGridViewCellStyle29
        Me.playerNotes.HeaderText = "NOTES"
        Me.playerNotes.MinimumWidth = 6
        Me.playerNotes.Name = "playerNotes"
        Me.playerNotes.ReadOnly = True
        Me.playerNotes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerNotes.Width = 185
        '
        'playerExperience
        '
        Me.playerExperience.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.playerExperience.DefaultCellStyle = DataGridViewCellStyle30
        Me.playerExperience.HeaderText = "EXP"
        Me.playerExperience.MinimumWidth = 6
        Me.playerExperience.Name = "playerExperience"
        Me.playerExperience.ReadOnly = True
        Me.playerExperience.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.playerExperience.ToolTipText = "Player Experience"
        Me.playerExperience.Width = 33
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn1.HeaderText = "NAME"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Player name"
        Me.DataGridViewTextBoxColumn1.Width = 170
        '
        'hplayerstyle
        '
        Me.hplayerstyle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerstyle.DefaultCellStyle = DataGridViewCellStyle32
        Me.hplayerstyle.HeaderText = "STYLE"
        Me.hplayerstyle.MinimumWidth = 6
        Me.hplayerstyle.Name = "hplayerstyle"
        Me.hplayerstyle.ReadOnly = True
        Me.hplayerstyle.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerstyle.ToolTipText = "Player style"
        Me.hplayerstyle.Width = 78
        '
        'hplayertackles
        '
        Me.hplayertackles.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayertackles.DefaultCellStyle = DataGridViewCellStyle33
        Me.hplayertackles.HeaderText = "TACKLES"
        Me.hplayertackles.MinimumWidth = 6
        Me.hplayertackles.Name = "hplayertackles"
        Me.hplayertackles.ReadOnly = True
        Me.hplayertackles.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayertackles.Width = 60
        '
        'hplayerPunt
        '
        Me.hplayerPunt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerPunt.DefaultCellStyle = DataGridViewCellStyle34
        Me.hplayerPunt.HeaderText = "PUNT"
        Me.hplayerPunt.MinimumWidth = 6
        Me.hplayerPunt.Name = "hplayerPunt"
        Me.hplayerPunt.ReadOnly = True
        Me.hplayerPunt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerPunt.ToolTipText = "Punt rating"
        Me.hplayerPunt.Width = 44
        '
        'hplayershortfg
        '
        Me.hplayershortfg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayershortfg.DefaultCellStyle = DataGridViewCellStyle35
        Me.hplayershortfg.HeaderText = "<30 FG"
        Me.hplayershortfg.MinimumWidth = 6
        Me.hplayershortfg.Name = "hplayershortfg"
        Me.hplayershortfg.ReadOnly = True
        Me.hplayershortfg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayershortfg.ToolTipText = "Short FG rating"
        Me.hplayershortfg.Width = 55
        '
        'hplayermidfg
        '
        Me.hplayermidfg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayermidfg.DefaultCellStyle = DataGridViewCellStyle36
        Me.hplayermidfg.HeaderText = "30-49 FG"
        Me.hplayermidfg.MinimumWidth = 6
        Me.hplayermidfg.Name = "hplayermidfg"
        Me.hplayermidfg.ReadOnly = True
        Me.hplayermidfg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayermidfg.ToolTipText = "Mid FG rating"
        Me.hplayermidfg.Width = 63
        '
        'hplayerlongfg
        '
        Me.hplayerlongfg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerlongfg.DefaultCellStyle = DataGridViewCellStyle37
        Me.hplayerlongfg.HeaderText = "50+ FG"
        Me.hplayerlongfg.MinimumWidth = 6
        Me.hplayerlongfg.Name = "hplayerlongfg"
        Me.hplayerlongfg.ReadOnly = True
        Me.hplayerlongfg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerlongfg.ToolTipText = "Long FG rating"
        Me.hplayerlongfg.Width = 55
        '
        'hplayerlong
        '
        Me.hplayerlong.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerlong.DefaultCellStyle = DataGridViewCellStyle38
        Me.hplayerlong.HeaderText = "LONG"
        Me.hplayerlong.MinimumWidth = 6
        Me.hplayerlong.Name = "hplayerlong"
        Me.hplayerlong.ReadOnly = True
        Me.hplayerlong.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerlong.ToolTipText = "Estimated long FG"
        Me.hplayerlong.Width = 46
        '
        'hplayerTB
        '
        Me.hplayerTB.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerTB.DefaultCellStyle = DataGridViewCellStyle39
        Me.hplayerTB.HeaderText = "TB %"
        Me.hplayerTB.MinimumWidth = 6
        Me.hplayerTB.Name = "hplayerTB"
        Me.hplayerTB.ReadOnly = True
        Me.hplayerTB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerTB.ToolTipText = "Touchback percentage"
        Me.hplayerTB.Width = 45
        '
        'hplayerrunblock
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerrunblock.DefaultCellStyle = DataGridViewCellStyle40
        Me.hplayerrunblock.HeaderText = "RUN BLOCK"
        Me.hplayerrunblock.MinimumWidth = 6
        Me.hplayerrunblock.Name = "hplayerrunblock"
        Me.hplayerrunblock.ReadOnly = True
        Me.hplayerrunblock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerrunblock.ToolTipText = "Run block rating"
        Me.hplayerrunblock.Width = 110
        '
        'hplayerpassd
        '
        Me.hplayerpassd.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerpassd.DefaultCellStyle = DataGridViewCellStyle41
        Me.hplayerpassd.HeaderText = "PASS D"
        Me.hplayerpassd.MinimumWidth = 6
        Me.hplayerpassd.Name = "hplayerpassd"
        Me.hplayerpassd.ReadOnly = True
        Me.hplayerpassd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerpassd.ToolTipText = "Pass defense rating"
        Me.hplayerpassd.Width = 53
        '
        'hplayerrund
        '
        Me.hplayerrund.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerrund.DefaultCellStyle = DataGridViewCellStyle42
        Me.hplayerrund.HeaderText = "RUN D"
        Me.hplayerrund.MinimumWidth = 6
        Me.hplayerrund.Name = "hplayerrund"
        Me.hplayerrund.ReadOnly = True
        Me.hplayerrund.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerrund.ToolTipText = "Run defense rating"
        Me.hplayerrund.Width = 48
        '
        'hplayerblitz
        '
        Me.hplayerblitz.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerblitz.DefaultCellStyle = DataGridViewCellStyle43
        Me.hplayerblitz.HeaderText = "BLITZ"
        Me.hplayerblitz.MinimumWidth = 6
        Me.hplayerblitz.Name = "hplayerblitz"
        Me.hplayerblitz.ReadOnly = True
        Me.hplayerblitz.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerblitz.ToolTipText = "Blitz rating"
        Me.hplayerblitz.Width = 41
        '
        'hplayerpassblock
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerpassblock.DefaultCellStyle = DataGridViewCellStyle44
        Me.hplayerpassblock.HeaderText = "PASS BLOCK"
        Me.hplayerpassblock.MinimumWidth = 6
        Me.hplayerpassblock.Name = "hplayerpassblock"
        Me.hplayerpassblock.ReadOnly = True
        Me.hplayerpassblock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerpassblock.ToolTipText = "Pass block rating"
        Me.hplayerpassblock.Width = 110
        '
        'hplayerpass
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerpass.DefaultCellStyle = DataGridViewCellStyle45
        Me.hplayerpass.FillWeight = 80.0!
        Me.hplayerpass.HeaderText = "PASS RAT"
        Me.hplayerpass.MinimumWidth = 6
        Me.hplayerpass.Name = "hplayerpass"
        Me.hplayerpass.ReadOnly = True
        Me.hplayerpass.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerpass.ToolTipText = "Passer rating"
        Me.hplayerpass.Width = 70
        '
        'hplayerAudible
        '
        Me.hplayerAudible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerAudible.DefaultCellStyle = DataGridViewCellStyle46
        Me.hplayerAudible.HeaderText = "AUD"
        Me.hplayerAudible.MinimumWidth = 6
        Me.hplayerAudible.Name = "hplayerAudible"
        Me.hplayerAudible.ReadOnly = True
        Me.hplayerAudible.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerAudible.ToolTipText = "Audible rating"
        Me.hplayerAudible.Width = 40
        '
        'hplayercarries
        '
        Me.hplayercarries.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayercarries.DefaultCellStyle = DataGridViewCellStyle47
        Me.hplayercarries.HeaderText = "CAR"
        Me.hplayercarries.MinimumWidth = 6
        Me.hplayercarries.Name = "hplayercarries"
        Me.hplayercarries.ReadOnly = True
        Me.hplayercarries.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayercarries.ToolTipText = "Carries"
        Me.hplayercarries.Width = 40
        '
        'hplayerrun
        '
        Me.hplayerrun.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerrun.DefaultCellStyle = DataGridViewCellStyle48
        Me.hplayerrun.HeaderText = "RUN RAT"
        Me.hplayerrun.MinimumWidth = 6
        Me.hplayerrun.Name = "hplayerrun"
        Me.hplayerrun.ReadOnly = True
        Me.hplayerrun.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerrun.ToolTipText = "Run rating"
        Me.hplayerrun.Width = 63
        '
        'hplayerfml
        '
        Me.hplayerfml.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerfml.DefaultCellStyle = DataGridViewCellStyle49
        Me.hplayerfml.HeaderText = "FML"
        Me.hplayerfml.MinimumWidth = 6
        Me.hplayerfml.Name = "hplayerfml"
        Me.hplayerfml.ReadOnly = True
        Me.hplayerfml.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerfml.ToolTipText = "Fumbles lost"
        Me.hplayerfml.Width = 33
        '
        'hplayerRecs
        '
        Me.hplayerRecs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerRecs.DefaultCellStyle = DataGridViewCellStyle50
        Me.hplayerRecs.HeaderText = "REC"
        Me.hplayerRecs.MinimumWidth = 6
        Me.hplayerRecs.Name = "hplayerRecs"
        Me.hplayerRecs.ReadOnly = True
        Me.hplayerRecs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerRecs.ToolTipText = "Receptions"
        Me.hplayerRecs.Width = 40
        '
        'hplayerrecrating
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerrecrating.DefaultCellStyle = DataGridViewCellStyle51
        Me.hplayerrecrating.HeaderText = "REC RAT"
        Me.hplayerrecrating.MinimumWidth = 6
        Me.hplayerrecrating.Name = "hplayerrecrating"
        Me.hplayerrecrating.ReadOnly = True
        Me.hplayerrecrating.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerrecrating.ToolTipText = "Receiver rating"
        Me.hplayerrecrating.Width = 60
        '
        'hplayerMobile
        '
        Me.hplayerMobile.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerMobile.DefaultCellStyle = DataGridViewCellStyle52
        Me.hplayerMobile.HeaderText = "MOB"
        Me.hplayerMobile.MinimumWidth = 6
        Me.hplayerMobile.Name = "hplayerMobile"
        Me.hplayerMobile.ReadOnly = True
        Me.hplayerMobile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerMobile.ToolTipText = "Is player a mobile QB?"
        Me.hplayerMobile.Width = 40
        '
        'hplayerKR
        '
        Me.hplayerKR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerKR.DefaultCellStyle = DataGridViewCellStyle53
        Me.hplayerKR.HeaderText = "KR"
        Me.hplayerKR.MinimumWidth = 6
        Me.hplayerKR.Name = "hplayerKR"
        Me.hplayerKR.ReadOnly = True
        Me.hplayerKR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerKR.ToolTipText = "Kick return rating"
        Me.hplayerKR.Width = 34
        '
        'hplayerPR
        '
        Me.hplayerPR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerPR.DefaultCellStyle = DataGridViewCellStyle54
        Me.hplayerPR.HeaderText = "PR"
        Me.hplayerPR.MinimumWidth = 6
        Me.hplayerPR.Name = "hplayerPR"
        Me.hplayerPR.ReadOnly = True
        Me.hplayerPR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerPR.ToolTipText = "Punt return rating"
        Me.hplayerPR.Width = 34
        '
        'hplayernotes
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.hplayernotes.DefaultCellStyle = DataGridViewCellStyle55
        Me.hplayernotes.HeaderText = "NOTES"
        Me.hplayernotes.MinimumWidth = 6
        Me.hplayernotes.Name = "hplayerNotes"
        Me.hplayernotes.ReadOnly = True
        Me.hplayernotes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayernotes.Width = 185
        '
        'hplayerexperience
        '
        Me.hplayerexperience.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.hplayerexperience.DefaultCellStyle = DataGridViewCellStyle56
        Me.hplayerexperience.HeaderText = "EXP"
        Me.hplayerexperience.MinimumWidth = 6
        Me.hplayerexperience.Name = "hplayerexperience"
        Me.hplayerexperience.ReadOnly = True
        Me.hplayerexperience.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.hplayerexperience.ToolTipText = "Player Experience"
        Me.hplayerexperience.Width = 33
        '
        'PlayerTrader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1093, 722)
        Me.ControlBox = False
        Me.Controls.Add(Me.Starterpanel)
        Me.Controls.Add(Me.hpanel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.vpanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PlayerTrader"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Player Trader"
        Me.vpanel.ResumeLayout(False)
        Me.createFAFv.ResumeLayout(False)
        Me.createFAFv.PerformLayout()
        CType(Me.vDatagrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.hpanel.ResumeLayout(False)
        Me.createFAFh.ResumeLayout(False)
        Me.createFAFh.PerformLayout()
        CType(Me.hdatagrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Starterpanel.ResumeLayout(False)
        Me.Starterpanel.PerformLayout()
        CType(Me.SortMachine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
