<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Draftclassmaker
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.DraftClassName = New TextBox()
        Me.QBclass = New DataGridView()
        Me.QB_count = New ComboBox()
        Me.QBeditPanel = New Panel()
        Me.QBnamefield = New TextBox()
        Me.QBchangePass = New ComboBox()
        Me.QBchangeAUD = New ComboBox()
        Me.QBchangeRun = New ComboBox()
        Me.QBchangeMobile = New ComboBox()
        Me.RBclass = New DataGridView()
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        Me.PR = New DataGridViewTextBoxColumn()
        Me.RB_count = New ComboBox()
        Me.RBeditPanel = New Panel()
        Me.RBnameField = New TextBox()
        Me.RBPallReroll = New Button()
        Me.RBPnameReroll = New Button()
        Me.RBPratingReroll = New Button()
        Me.Label21 = New Label()
        Me.RBchangeRun = New ComboBox()
        Me.Label20 = New Label()
        Me.RBchangeREC = New ComboBox()
        Me.Label19 = New Label()
        Me.RBchangeStyle = New ComboBox()
        Me.Label18 = New Label()
        Me.RBchangeKR = New ComboBox()
        Me.RBchangePR = New ComboBox()
        Me.Label29 = New Label()
        Me.WRclass = New DataGridView()
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        Me.WR_count = New ComboBox()
        Me.WRallReroll = New Button()
        Me.WRnameReroll = New Button()
        Me.WRratingReroll = New Button()
        Me.WReditPanel = New Panel()
        Me.WRnameField = New TextBox()
        Me.WRPallReroll = New Button()
        Me.WRPnameReroll = New Button()
        Me.WRPratingReroll = New Button()
        Me.Label26 = New Label()
        Me.WRchangeRec = New ComboBox()
        Me.Label27 = New Label()
        Me.WRchangeRun = New ComboBox()
        Me.Label25 = New Label()
        Me.WRchangeStyle = New ComboBox()
        Me.Label24 = New Label()
        Me.WRchangeKR = New ComboBox()
        Me.Label23 = New Label()
        Me.WRchangePR = New ComboBox()
        Me.Label30 = New Label()
        Me.OLclass = New DataGridView()
        Me.DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New DataGridViewTextBoxColumn()
        Me.OL_count = New ComboBox()
        Me.OLallReroll = New Button()
        Me.OLnameReroll = New Button()
        Me.OLratingReroll = New Button()
        Me.OLeditPanel = New Panel()
        Me.OLnameField = New TextBox()
        Me.OLPallReroll = New Button()
        Me.OLPnameReroll = New Button()
        Me.OLPratingReroll = New Button()
        Me.Label34 = New Label()
        Me.OLchangeRun = New ComboBox()
        Me.Label35 = New Label()
        Me.OLchangePass = New ComboBox()
        Me.Label31 = New Label()
        Me.KRPRclass = New DataGridView()
        Me.DataGridViewTextBoxColumn16 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
        Me.KRPR_count = New ComboBox()
        Me.KRPRallReroll = New Button()
        Me.KRPRnameReroll = New Button()
        Me.KRPRratingReroll = New Button()
        Me.KRPReditPanel = New Panel()
        Me.KRPRnameField = New TextBox()
        Me.KRPRPallReroll = New Button()
        Me.KRPRPnameReroll = New Button()
        Me.KRPRPratingReroll = New Button()
        Me.Label32 = New Label()
        Me.KRPRchangeKR = New ComboBox()
        Me.Label33 = New Label()
        Me.KRPRchangePR = New ComboBox()
        Me.Label36 = New Label()
        Me.KPclass = New DataGridView()
        Me.DataGridViewTextBoxColumn20 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New DataGridViewTextBoxColumn()
        Me.TB = New DataGridViewTextBoxColumn()
        Me.KP_count = New ComboBox()
        Me.KPallReroll = New Button()
        Me.KPnameReroll = New Button()
        Me.KPratingReroll = New Button()
        Me.KPeditPanel = New Panel()
        Me.KPnameField = New TextBox()
        Me.KPPallReroll = New Button()
        Me.KPPnameReroll = New Button()
        Me.KPPratingReroll = New Button()
        Me.Label40 = New Label()
        Me.KPchangePunt = New ComboBox()
        Me.Label41 = New Label()
        Me.KPchangeShort = New ComboBox()
        Me.Label39 = New Label()
        Me.KPchangeMid = New ComboBox()
        Me.Label38 = New Label()
        Me.KPchangeLong = New ComboBox()
        Me.Label37 = New Label()
        Me.KPchangeMax = New ComboBox()
        Me.Label42 = New Label()
        Me.KPchangeTB = New ComboBox()
        Me.Label50 = New Label()
        Me.DLclass = New DataGridView()
        Me.DL_count = New ComboBox()
        Me.DLallReroll = New Button()
        Me.DLnameReroll = New Button()
        Me.DLratingReroll = New Button()
        Me.DLeditPanel = New Panel()
        Me.DLnameField = New TextBox()
        Me.DLPallReroll = New Button()
        Me.DLPnameReroll = New Button()
        Me.DLPratingReroll = New Button()
        Me.Label51 = New Label()
        Me.DLchangePass = New ComboBox()
        Me.Label55 = New Label()
        Me.DLchangeRun = New ComboBox()
        Me.DLchangeBlitz = New ComboBox()
        Me.Label49 = New Label()
        Me.LBclass = New DataGridView()
        Me.DataGridViewTextBoxColumn32 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New DataGridViewTextBoxColumn()
        Me.LB_count = New ComboBox()
        Me.LBallReroll = New Button()
        Me.LBnameReroll = New Button()
        Me.LBratingReroll = New Button()
        Me.LBeditPanel = New Panel()
        Me.LBnameField = New TextBox()
        Me.LBPallReroll = New Button()
        Me.LBPnameReroll = New Button()
        Me.LBPratingReroll = New Button()
        Me.Label53 = New Label()
        Me.LBchangePass = New ComboBox()
        Me.Label54 = New Label()
        Me.LBchangeRun = New ComboBox()
        Me.Label52 = New Label()
        Me.LBchangeBlitz = New ComboBox()
        Me.Label43 = New Label()
        Me.DBclass = New DataGridView()
        Me.DataGridViewTextBoxColumn26 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New DataGridViewTextBoxColumn()
        Me.DB_count = New ComboBox()
        Me.DBallReroll = New Button()
        Me.DBnameReroll = New Button()
        Me.DBratingReroll = New Button()
        Me.DBeditPanel = New Panel()
        Me.DBnameField = New TextBox()
        Me.DBPallReroll = New Button()
        Me.DBPnameReroll = New Button()
        Me.DBPratingReroll = New Button()
        Me.Label47 = New Label()
        Me.DBchangePass = New ComboBox()
        Me.Label48 = New Label()
        Me.DBchangeRun = New ComboBox()
        Me.Label46 = New Label()
        Me.DBchangeBlitz = New ComboBox()
        Me.Label45 = New Label()
        Me.DBchangeKR = New ComboBox()
        Me.Label44 = New Label()
        Me.DBchangePR = New ComboBox()
        CType(Me.QBclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RBclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WRclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OLclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KRPRclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DLclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LBclass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBclass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DraftClassName.Location = New Point(10, 8)
        Me.DraftClassName.Name = "DraftClassName"
        Me.DraftClassName.Size = New Size(250, 20)
        Me.QBclass.AllowUserToAddRows = False
        Me.QBclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.QBclass.Location = New Point(10, 35)
        Me.QBclass.MultiSelect = False
        Me.QBclass.Name = "QBclass"
        Me.QBclass.ReadOnly = True
        Me.QBclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.QBclass.Size = New Size(430, 180)
        Me.QBclass.Columns.Add("Name", "Name")
        Me.QBclass.Columns.Add("Pass", "Pass")
        Me.QBclass.Columns.Add("AUD", "AUD")
        Me.QBclass.Columns.Add("Run", "Run")
        Me.QBclass.Columns.Add("Mobile", "Mobile")
        Me.QB_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.QB_count.Location = New Point(10, 220)
        Me.QB_count.Name = "QB_count"
        Me.QB_count.Size = New Size(60, 21)
        Me.QBnamefield.Location = New Point(3, 3)
        Me.QBnamefield.Name = "QBnamefield"
        Me.QBnamefield.Size = New Size(180, 20)
        Me.QBnamefield.Tag = "0"
        Me.QBchangePass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.QBchangePass.Location = New Point(3, 30)
        Me.QBchangePass.Name = "QBchangePass"
        Me.QBchangePass.Tag = "1"
        Me.QBchangeAUD.Items.AddRange(New Object() {"A", "B", "C"})
        Me.QBchangeAUD.Location = New Point(128, 30)
        Me.QBchangeAUD.Name = "QBchangeAUD"
        Me.QBchangeAUD.Tag = "2"
        Me.QBchangeRun.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.QBchangeRun.Location = New Point(253, 30)
        Me.QBchangeRun.Name = "QBchangeRun"
        Me.QBchangeRun.Tag = "3"
        Me.QBchangeMobile.Items.AddRange(New Object() {"1", "0"})
        Me.QBchangeMobile.Location = New Point(3, 55)
        Me.QBchangeMobile.Name = "QBchangeMobile"
        Me.QBchangeMobile.Tag = "4"
        Me.QBeditPanel.Controls.AddRange(New Control() {Me.QBnamefield, Me.QBchangePass, Me.QBchangeAUD, Me.QBchangeRun, Me.QBchangeMobile})
        Me.QBeditPanel.Location = New Point(10, 247)
        Me.QBeditPanel.Name = "QBeditPanel"
        Me.QBeditPanel.Size = New Size(430, 80)
        Me.QBeditPanel.Visible = False
        Me.RBclass.AllowUserToAddRows = False
        Me.RBclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.RBclass.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.PR})
        Me.RBclass.Location = New Point(450, 35)
        Me.RBclass.MultiSelect = False
        Me.RBclass.Name = "RBclass"
        Me.RBclass.ReadOnly = True
        Me.RBclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.RBclass.Size = New Size(430, 180)
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Run"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Rec"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Style"
        Me.DataGridViewTextBoxColumn5.HeaderText = "KR"
        Me.PR.HeaderText = "PR"
        Me.RB_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.RB_count.Location = New Point(450, 220)
        Me.RB_count.Name = "RB_count"
        Me.RB_count.Size = New Size(60, 21)
        Me.RBnameField.Location = New Point(3, 3)
        Me.RBnameField.Name = "RBnameField"
        Me.RBnameField.Size = New Size(180, 20)
        Me.RBnameField.Tag = "0"
        Me.RBPallReroll.Location = New Point(190, 2)
        Me.RBPallReroll.Name = "RBPallReroll"
        Me.RBPallReroll.Text = "Reroll"
        Me.RBPnameReroll.Location = New Point(270, 2)
        Me.RBPnameReroll.Name = "RBPnameReroll"
        Me.RBPnameReroll.Text = "Name"
        Me.RBPratingReroll.Location = New Point(350, 2)
        Me.RBPratingReroll.Name = "RBPratingReroll"
        Me.RBPratingReroll.Text = "Ratings"
        Me.Label21.AutoSize = True
        Me.Label21.Location = New Point(3, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Run"
        Me.RBchangeRun.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.RBchangeRun.Location = New Point(38, 30)
        Me.RBchangeRun.Name = "RBchangeRun"
        Me.RBchangeRun.Size = New Size(85, 21)
        Me.RBchangeRun.Tag = "1"
        Me.Label20.AutoSize = True
        Me.Label20.Location = New Point(128, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Rec"
        Me.RBchangeREC.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.RBchangeREC.Location = New Point(163, 30)
        Me.RBchangeREC.Name = "RBchangeREC"
        Me.RBchangeREC.Size = New Size(85, 21)
        Me.RBchangeREC.Tag = "2"
        Me.Label19.AutoSize = True
        Me.Label19.Location = New Point(253, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Style"
        Me.RBchangeStyle.Items.AddRange(New Object() {"Balanced", "Agile", "Power", "Speed"})
        Me.RBchangeStyle.Location = New Point(288, 30)
        Me.RBchangeStyle.Name = "RBchangeStyle"
        Me.RBchangeStyle.Size = New Size(85, 21)
        Me.RBchangeStyle.Tag = "3"
        Me.Label18.AutoSize = True
        Me.Label18.Location = New Point(3, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "KR"
        Me.RBchangeKR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.RBchangeKR.Location = New Point(38, 55)
        Me.RBchangeKR.Name = "RBchangeKR"
        Me.RBchangeKR.Size = New Size(85, 21)
        Me.RBchangeKR.Tag = "4"
        Me.RBchangePR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.RBchangePR.Location = New Point(128, 55)
        Me.RBchangePR.Name = "RBchangePR"
        Me.RBchangePR.Tag = "5"
        Me.RBeditPanel.Controls.AddRange(New Control() {Me.RBnameField, Me.RBPallReroll, Me.RBPnameReroll, Me.RBPratingReroll, Me.Label21, Me.RBchangeRun, Me.Label20, Me.RBchangeREC, Me.Label19, Me.RBchangeStyle, Me.Label18, Me.RBchangeKR, Me.RBchangePR})
        Me.RBeditPanel.Location = New Point(450, 247)
        Me.RBeditPanel.Name = "RBeditPanel"
        Me.RBeditPanel.Size = New Size(430, 80)
        Me.RBeditPanel.Visible = False
        Me.Label29.AutoSize = True
        Me.Label29.Location = New Point(890, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Wide Receivers"
        Me.WRclass.AllowUserToAddRows = False
        Me.WRclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.WRclass.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.WRclass.Location = New Point(890, 35)
        Me.WRclass.MultiSelect = False
        Me.WRclass.Name = "WRclass"
        Me.WRclass.ReadOnly = True
        Me.WRclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.WRclass.Size = New Size(430, 180)
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Rec"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Run"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Style"
        Me.DataGridViewTextBoxColumn10.HeaderText = "KR"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PR"
        Me.WR_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.WR_count.Location = New Point(890, 220)
        Me.WR_count.Name = "WR_count"
        Me.WR_count.Size = New Size(60, 21)
        Me.WRallReroll.Location = New Point(960, 219)
        Me.WRallReroll.Name = "WRallReroll"
        Me.WRallReroll.Text = "New class"
        Me.WRnameReroll.Location = New Point(1040, 219)
        Me.WRnameReroll.Name = "WRnameReroll"
        Me.WRnameReroll.Text = "Names"
        Me.WRratingReroll.Location = New Point(1120, 219)
        Me.WRratingReroll.Name = "WRratingReroll"
        Me.WRratingReroll.Text = "Ratings"
        Me.WRnameField.Location = New Point(3, 3)
        Me.WRnameField.Name = "WRnameField"
        Me.WRnameField.Size = New Size(180, 20)
        Me.WRnameField.Tag = "0"
        Me.WRPallReroll.Location = New Point(190, 2)
        Me.WRPallReroll.Name = "WRPallReroll"
        Me.WRPallReroll.Text = "Reroll"
        Me.WRPnameReroll.Location = New Point(270, 2)
        Me.WRPnameReroll.Name = "WRPnameReroll"
        Me.WRPnameReroll.Text = "Name"
        Me.WRPratingReroll.Location = New Point(350, 2)
        Me.WRPratingReroll.Name = "WRPratingReroll"
        Me.WRPratingReroll.Text = "Ratings"
        Me.Label26.AutoSize = True
        Me.Label26.Location = New Point(3, 33)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Rec"
        Me.WRchangeRec.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WRchangeRec.Location = New Point(38, 30)
        Me.WRchangeRec.Name = "WRchangeRec"
        Me.WRchangeRec.Size = New Size(85, 21)
        Me.WRchangeRec.Tag = "1"
        Me.Label27.AutoSize = True
        Me.Label27.Location = New Point(128, 33)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Run"
        Me.WRchangeRun.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.WRchangeRun.Location = New Point(163, 30)
        Me.WRchangeRun.Name = "WRchangeRun"
        Me.WRchangeRun.Size = New Size(85, 21)
        Me.WRchangeRun.Tag = "2"
        Me.Label25.AutoSize = True
        Me.Label25.Location = New Point(253, 33)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Style"
        Me.WRchangeStyle.Items.AddRange(New Object() {"Average", "Agile", "Possession", "Speed", "Vertical"})
        Me.WRchangeStyle.Location = New Point(288, 30)
        Me.WRchangeStyle.Name = "WRchangeStyle"
        Me.WRchangeStyle.Size = New Size(85, 21)
        Me.WRchangeStyle.Tag = "3"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New Point(3, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "KR"
        Me.WRchangeKR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.WRchangeKR.Location = New Point(38, 55)
        Me.WRchangeKR.Name = "WRchangeKR"
        Me.WRchangeKR.Size = New Size(85, 21)
        Me.WRchangeKR.Tag = "4"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New Point(128, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "PR"
        Me.WRchangePR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.WRchangePR.Location = New Point(163, 55)
        Me.WRchangePR.Name = "WRchangePR"
        Me.WRchangePR.Size = New Size(85, 21)
        Me.WRchangePR.Tag = "5"
        Me.WReditPanel.Controls.AddRange(New Control() {Me.WRnameField, Me.WRPallReroll, Me.WRPnameReroll, Me.WRPratingReroll, Me.Label26, Me.WRchangeRec, Me.Label27, Me.WRchangeRun, Me.Label25, Me.WRchangeStyle, Me.Label24, Me.WRchangeKR, Me.Label23, Me.WRchangePR})
        Me.WReditPanel.Location = New Point(890, 247)
        Me.WReditPanel.Name = "WReditPanel"
        Me.WReditPanel.Size = New Size(430, 80)
        Me.WReditPanel.Visible = False
        Me.Label30.AutoSize = True
        Me.Label30.Location = New Point(10, 329)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Offensive Linemen"
        Me.OLclass.AllowUserToAddRows = False
        Me.OLclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.OLclass.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.OLclass.Location = New Point(10, 345)
        Me.OLclass.MultiSelect = False
        Me.OLclass.Name = "OLclass"
        Me.OLclass.ReadOnly = True
        Me.OLclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.OLclass.Size = New Size(430, 180)
        Me.DataGridViewTextBoxColumn12.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Run"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Pass"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Total"
        Me.OL_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.OL_count.Location = New Point(10, 530)
        Me.OL_count.Name = "OL_count"
        Me.OL_count.Size = New Size(60, 21)
        Me.OLallReroll.Location = New Point(80, 529)
        Me.OLallReroll.Name = "OLallReroll"
        Me.OLallReroll.Text = "New class"
        Me.OLnameReroll.Location = New Point(160, 529)
        Me.OLnameReroll.Name = "OLnameReroll"
        Me.OLnameReroll.Text = "Names"
        Me.OLratingReroll.Location = New Point(240, 529)
        Me.OLratingReroll.Name = "OLratingReroll"
        Me.OLratingReroll.Text = "Ratings"
        Me.OLnameField.Location = New Point(3, 3)
        Me.OLnameField.Name = "OLnameField"
        Me.OLnameField.Size = New Size(180, 20)
        Me.OLnameField.Tag = "0"
        Me.OLPallReroll.Location = New Point(190, 2)
        Me.OLPallReroll.Name = "OLPallReroll"
        Me.OLPallReroll.Text = "Reroll"
        Me.OLPnameReroll.Location = New Point(270, 2)
        Me.OLPnameReroll.Name = "OLPnameReroll"
        Me.OLPnameReroll.Text = "Name"
        Me.OLPratingReroll.Location = New Point(350, 2)
        Me.OLPratingReroll.Name = "OLPratingReroll"
        Me.OLPratingReroll.Text = "Ratings"
        Me.Label34.AutoSize = True
        Me.Label34.Location = New Point(3, 33)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Run"
        Me.OLchangeRun.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.OLchangeRun.Location = New Point(38, 30)
        Me.OLchangeRun.Name = "OLchangeRun"
        Me.OLchangeRun.Size = New Size(85, 21)
        Me.OLchangeRun.Tag = "1"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New Point(128, 33)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Pass"
        Me.OLchangePass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.OLchangePass.Location = New Point(163, 30)
        Me.OLchangePass.Name = "OLchangePass"
        Me.OLchangePass.Size = New Size(85, 21)
        Me.OLchangePass.Tag = "2"
        Me.OLeditPanel.Controls.AddRange(New Control() {Me.OLnameField, Me.OLPallReroll, Me.OLPnameReroll, Me.OLPratingReroll, Me.Label34, Me.OLchangeRun, Me.Label35, Me.OLchangePass})
        Me.OLeditPanel.Location = New Point(10, 557)
        Me.OLeditPanel.Name = "OLeditPanel"
        Me.OLeditPanel.Size = New Size(430, 80)
        Me.OLeditPanel.Visible = False
        Me.Label31.AutoSize = True
        Me.Label31.Location = New Point(450, 329)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Kick / Punt Returners"
        Me.KRPRclass.AllowUserToAddRows = False
        Me.KRPRclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.KRPRclass.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.KRPRclass.Location = New Point(450, 345)
        Me.KRPRclass.MultiSelect = False
        Me.KRPRclass.Name = "KRPRclass"
        Me.KRPRclass.ReadOnly = True
        Me.KRPRclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.KRPRclass.Size = New Size(430, 180)
        Me.DataGridViewTextBoxColumn16.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn17.HeaderText = "KR"
        Me.DataGridViewTextBoxColumn18.HeaderText = "PR"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Total"
        Me.KRPR_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.KRPR_count.Location = New Point(450, 530)
        Me.KRPR_count.Name = "KRPR_count"
        Me.KRPR_count.Size = New Size(60, 21)
        Me.KRPRallReroll.Location = New Point(520, 529)
        Me.KRPRallReroll.Name = "KRPRallReroll"
        Me.KRPRallReroll.Text = "New class"
        Me.KRPRnameReroll.Location = New Point(600, 529)
        Me.KRPRnameReroll.Name = "KRPRnameReroll"
        Me.KRPRnameReroll.Text = "Names"
        Me.KRPRratingReroll.Location = New Point(680, 529)
        Me.KRPRratingReroll.Name = "KRPRratingReroll"
        Me.KRPRratingReroll.Text = "Ratings"
        Me.KRPRnameField.Location = New Point(3, 3)
        Me.KRPRnameField.Name = "KRPRnameField"
        Me.KRPRnameField.Size = New Size(180, 20)
        Me.KRPRnameField.Tag = "0"
        Me.KRPRPallReroll.Location = New Point(190, 2)
        Me.KRPRPallReroll.Name = "KRPRPallReroll"
        Me.KRPRPallReroll.Text = "Reroll"
        Me.KRPRPnameReroll.Location = New Point(270, 2)
        Me.KRPRPnameReroll.Name = "KRPRPnameReroll"
        Me.KRPRPnameReroll.Text = "Name"
        Me.KRPRPratingReroll.Location = New Point(350, 2)
        Me.KRPRPratingReroll.Name = "KRPRPratingReroll"
        Me.KRPRPratingReroll.Text = "Ratings"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New Point(3, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "KR"
        Me.KRPRchangeKR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.KRPRchangeKR.Location = New Point(38, 30)
        Me.KRPRchangeKR.Name = "KRPRchangeKR"
        Me.KRPRchangeKR.Size = New Size(85, 21)
        Me.KRPRchangeKR.Tag = "1"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New Point(128, 33)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "PR"
        Me.KRPRchangePR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.KRPRchangePR.Location = New Point(163, 30)
        Me.KRPRchangePR.Name = "KRPRchangePR"
        Me.KRPRchangePR.Size = New Size(85, 21)
        Me.KRPRchangePR.Tag = "2"
        Me.KRPReditPanel.Controls.AddRange(New Control() {Me.KRPRnameField, Me.KRPRPallReroll, Me.KRPRPnameReroll, Me.KRPRPratingReroll, Me.Label32, Me.KRPRchangeKR, Me.Label33, Me.KRPRchangePR})
        Me.KRPReditPanel.Location = New Point(450, 557)
        Me.KRPReditPanel.Name = "KRPReditPanel"
        Me.KRPReditPanel.Size = New Size(430, 80)
        Me.KRPReditPanel.Visible = False
        Me.Label36.AutoSize = True
        Me.Label36.Location = New Point(890, 329)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Kickers / Punters"
        Me.KPclass.AllowUserToAddRows = False
        Me.KPclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.KPclass.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.TB})
        Me.KPclass.Location = New Point(890, 345)
        Me.KPclass.MultiSelect = False
        Me.KPclass.Name = "KPclass"
        Me.KPclass.ReadOnly = True
        Me.KPclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.KPclass.Size = New Size(430, 180)
        Me.DataGridViewTextBoxColumn20.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Punt"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Short"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Mid"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Long"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Max"
        Me.TB.HeaderText = "TB"
        Me.KP_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.KP_count.Location = New Point(890, 530)
        Me.KP_count.Name = "KP_count"
        Me.KP_count.Size = New Size(60, 21)
        Me.KPallReroll.Location = New Point(960, 529)
        Me.KPallReroll.Name = "KPallReroll"
        Me.KPallReroll.Text = "New class"
        Me.KPnameReroll.Location = New Point(1040, 529)
        Me.KPnameReroll.Name = "KPnameReroll"
        Me.KPnameReroll.Text = "Names"
        Me.KPratingReroll.Location = New Point(1120, 529)
        Me.KPratingReroll.Name = "KPratingReroll"
        Me.KPratingReroll.Text = "Ratings"
        Me.KPnameField.Location = New Point(3, 3)
        Me.KPnameField.Name = "KPnameField"
        Me.KPnameField.Size = New Size(180, 20)
        Me.KPnameField.Tag = "0"
        Me.KPPallReroll.Location = New Point(190, 2)
        Me.KPPallReroll.Name = "KPPallReroll"
        Me.KPPallReroll.Text = "Reroll"
        Me.KPPnameReroll.Location = New Point(270, 2)
        Me.KPPnameReroll.Name = "KPPnameReroll"
        Me.KPPnameReroll.Text = "Name"
        Me.KPPratingReroll.Location = New Point(350, 2)
        Me.KPPratingReroll.Name = "KPPratingReroll"
        Me.KPPratingReroll.Text = "Ratings"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New Point(3, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Punt"
        Me.KPchangePunt.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.KPchangePunt.Location = New Point(38, 30)
        Me.KPchangePunt.Name = "KPchangePunt"
        Me.KPchangePunt.Size = New Size(85, 21)
        Me.KPchangePunt.Tag = "1"
        Me.Label41.AutoSize = True
        Me.Label41.Location = New Point(128, 33)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Short"
        Me.KPchangeShort.Items.AddRange(New Object() {"95", "90", "85", "80"})
        Me.KPchangeShort.Location = New Point(163, 30)
        Me.KPchangeShort.Name = "KPchangeShort"
        Me.KPchangeShort.Size = New Size(85, 21)
        Me.KPchangeShort.Tag = "2"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New Point(253, 33)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Mid"
        Me.KPchangeMid.Items.AddRange(New Object() {"80", "75", "70", "65"})
        Me.KPchangeMid.Location = New Point(288, 30)
        Me.KPchangeMid.Name = "KPchangeMid"
        Me.KPchangeMid.Size = New Size(85, 21)
        Me.KPchangeMid.Tag = "3"
        Me.Label38.AutoSize = True
        Me.Label38.Location = New Point(3, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Long"
        Me.KPchangeLong.Items.AddRange(New Object() {"60", "55", "50", "40"})
        Me.KPchangeLong.Location = New Point(38, 55)
        Me.KPchangeLong.Name = "KPchangeLong"
        Me.KPchangeLong.Size = New Size(85, 21)
        Me.KPchangeLong.Tag = "4"
        Me.Label37.AutoSize = True
        Me.Label37.Location = New Point(128, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Max"
        Me.KPchangeMax.Items.AddRange(New Object() {"58", "55", "53", "50"})
        Me.KPchangeMax.Location = New Point(163, 55)
        Me.KPchangeMax.Name = "KPchangeMax"
        Me.KPchangeMax.Size = New Size(85, 21)
        Me.KPchangeMax.Tag = "5"
        Me.Label42.AutoSize = True
        Me.Label42.Location = New Point(253, 58)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "TB"
        Me.KPchangeTB.Items.AddRange(New Object() {"40", "30", "20", "10"})
        Me.KPchangeTB.Location = New Point(288, 55)
        Me.KPchangeTB.Name = "KPchangeTB"
        Me.KPchangeTB.Size = New Size(85, 21)
        Me.KPchangeTB.Tag = "6"
        Me.KPeditPanel.Controls.AddRange(New Control() {Me.KPnameField, Me.KPPallReroll, Me.KPPnameReroll, Me.KPPratingReroll, Me.Label40, Me.KPchangePunt, Me.Label41, Me.KPchangeShort, Me.Label39, Me.KPchangeMid, Me.Label38, Me.KPchangeLong, Me.Label37, Me.KPchangeMax, Me.Label42, Me.KPchangeTB})
        Me.KPeditPanel.Location = New Point(890, 557)
        Me.KPeditPanel.Name = "KPeditPanel"
        Me.KPeditPanel.Size = New Size(430, 80)
        Me.KPeditPanel.Visible = False
        Me.Label50.AutoSize = True
        Me.Label50.Location = New Point(10, 639)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Defensive Linemen"
        Me.DLclass.AllowUserToAddRows = False
        Me.DLclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.DLclass.Location = New Point(10, 655)
        Me.DLclass.MultiSelect = False
        Me.DLclass.Name = "DLclass"
        Me.DLclass.ReadOnly = True
        Me.DLclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DLclass.Size = New Size(430, 180)
        Me.DLclass.Columns.Add("Name", "Name")
        Me.DLclass.Columns.Add("Pass", "Pass")
        Me.DLclass.Columns.Add("Run", "Run")
        Me.DLclass.Columns.Add("Blitz", "Blitz")
        Me.DLclass.Columns.Add("Total", "Total")
        Me.DL_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.DL_count.Location = New Point(10, 840)
        Me.DL_count.Name = "DL_count"
        Me.DL_count.Size = New Size(60, 21)
        Me.DLallReroll.Location = New Point(80, 839)
        Me.DLallReroll.Name = "DLallReroll"
        Me.DLallReroll.Text = "New class"
        Me.DLnameReroll.Location = New Point(160, 839)
        Me.DLnameReroll.Name = "DLnameReroll"
        Me.DLnameReroll.Text = "Names"
        Me.DLratingReroll.Location = New Point(240, 839)
        Me.DLratingReroll.Name = "DLratingReroll"
        Me.DLratingReroll.Text = "Ratings"
        Me.DLnameField.Location = New Point(3, 3)
        Me.DLnameField.Name = "DLnameField"
        Me.DLnameField.Size = New Size(180, 20)
        Me.DLnameField.Tag = "0"
        Me.DLPallReroll.Location = New Point(190, 2)
        Me.DLPallReroll.Name = "DLPallReroll"
        Me.DLPallReroll.Text = "Reroll"
        Me.DLPnameReroll.Location = New Point(270, 2)
        Me.DLPnameReroll.Name = "DLPnameReroll"
        Me.DLPnameReroll.Text = "Name"
        Me.DLPratingReroll.Location = New Point(350, 2)
        Me.DLPratingReroll.Name = "DLPratingReroll"
        Me.DLPratingReroll.Text = "Ratings"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New Point(3, 33)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Pass"
        Me.DLchangePass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DLchangePass.Location = New Point(38, 30)
        Me.DLchangePass.Name = "DLchangePass"
        Me.DLchangePass.Size = New Size(85, 21)
        Me.DLchangePass.Tag = "1"
        Me.Label55.AutoSize = True
        Me.Label55.Location = New Point(128, 33)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Run"
        Me.DLchangeRun.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DLchangeRun.Location = New Point(163, 30)
        Me.DLchangeRun.Name = "DLchangeRun"
        Me.DLchangeRun.Size = New Size(85, 21)
        Me.DLchangeRun.Tag = "2"
        Me.DLchangeBlitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DLchangeBlitz.Location = New Point(253, 30)
        Me.DLchangeBlitz.Name = "DLchangeBlitz"
        Me.DLchangeBlitz.Tag = "3"
        Me.DLeditPanel.Controls.AddRange(New Control() {Me.DLnameField, Me.DLPallReroll, Me.DLPnameReroll, Me.DLPratingReroll, Me.Label51, Me.DLchangePass, Me.Label55, Me.DLchangeRun, Me.DLchangeBlitz})
        Me.DLeditPanel.Location = New Point(10, 867)
        Me.DLeditPanel.Name = "DLeditPanel"
        Me.DLeditPanel.Size = New Size(430, 80)
        Me.DLeditPanel.Visible = False
        Me.Label49.AutoSize = True
        Me.Label49.Location = New Point(450, 639)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Linebackers"
        Me.LBclass.AllowUserToAddRows = False
        Me.LBclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.LBclass.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.LBclass.Location = New Point(450, 655)
        Me.LBclass.MultiSelect = False
        Me.LBclass.Name = "LBclass"
        Me.LBclass.ReadOnly = True
        Me.LBclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.LBclass.Size = New Size(430, 180)
        Me.DataGridViewTextBoxColumn32.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Pass"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Run"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Blitz"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Total"
        Me.LB_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.LB_count.Location = New Point(450, 840)
        Me.LB_count.Name = "LB_count"
        Me.LB_count.Size = New Size(60, 21)
        Me.LBallReroll.Location = New Point(520, 839)
        Me.LBallReroll.Name = "LBallReroll"
        Me.LBallReroll.Text = "New class"
        Me.LBnameReroll.Location = New Point(600, 839)
        Me.LBnameReroll.Name = "LBnameReroll"
        Me.LBnameReroll.Text = "Names"
        Me.LBratingReroll.Location = New Point(680, 839)
        Me.LBratingReroll.Name = "LBratingReroll"
        Me.LBratingReroll.Text = "Ratings"
        Me.LBnameField.Location = New Point(3, 3)
        Me.LBnameField.Name = "LBnameField"
        Me.LBnameField.Size = New Size(180, 20)
        Me.LBnameField.Tag = "0"
        Me.LBPallReroll.Location = New Point(190, 2)
        Me.LBPallReroll.Name = "LBPallReroll"
        Me.LBPallReroll.Text = "Reroll"
        Me.LBPnameReroll.Location = New Point(270, 2)
        Me.LBPnameReroll.Name = "LBPnameReroll"
        Me.LBPnameReroll.Text = "Name"
        Me.LBPratingReroll.Location = New Point(350, 2)
        Me.LBPratingReroll.Name = "LBPratingReroll"
        Me.LBPratingReroll.Text = "Ratings"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New Point(3, 33)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Pass"
        Me.LBchangePass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.LBchangePass.Location = New Point(38, 30)
        Me.LBchangePass.Name = "LBchangePass"
        Me.LBchangePass.Size = New Size(85, 21)
        Me.LBchangePass.Tag = "1"
        Me.Label54.AutoSize = True
        Me.Label54.Location = New Point(128, 33)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Run"
        Me.LBchangeRun.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.LBchangeRun.Location = New Point(163, 30)
        Me.LBchangeRun.Name = "LBchangeRun"
        Me.LBchangeRun.Size = New Size(85, 21)
        Me.LBchangeRun.Tag = "2"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New Point(253, 33)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Blitz"
        Me.LBchangeBlitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.LBchangeBlitz.Location = New Point(288, 30)
        Me.LBchangeBlitz.Name = "LBchangeBlitz"
        Me.LBchangeBlitz.Size = New Size(85, 21)
        Me.LBchangeBlitz.Tag = "3"
        Me.LBeditPanel.Controls.AddRange(New Control() {Me.LBnameField, Me.LBPallReroll, Me.LBPnameReroll, Me.LBPratingReroll, Me.Label53, Me.LBchangePass, Me.Label54, Me.LBchangeRun, Me.Label52, Me.LBchangeBlitz})
        Me.LBeditPanel.Location = New Point(450, 867)
        Me.LBeditPanel.Name = "LBeditPanel"
        Me.LBeditPanel.Size = New Size(430, 80)
        Me.LBeditPanel.Visible = False
        Me.Label43.AutoSize = True
        Me.Label43.Location = New Point(890, 639)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Defensive Backs"
        Me.DBclass.AllowUserToAddRows = False
        Me.DBclass.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.DBclass.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.DBclass.Location = New Point(890, 655)
        Me.DBclass.MultiSelect = False
        Me.DBclass.Name = "DBclass"
        Me.DBclass.ReadOnly = True
        Me.DBclass.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DBclass.Size = New Size(430, 180)
        Me.DataGridViewTextBoxColumn26.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Pass"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Run"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Blitz"
        Me.DataGridViewTextBoxColumn30.HeaderText = "KR"
        Me.DataGridViewTextBoxColumn31.HeaderText = "PR"
        Me.DB_count.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30"})
        Me.DB_count.Location = New Point(890, 840)
        Me.DB_count.Name = "DB_count"
        Me.DB_count.Size = New Size(60, 21)
        Me.DBallReroll.Location = New Point(960, 839)
        Me.DBallReroll.Name = "DBallReroll"
        Me.DBallReroll.Text = "New class"
        Me.DBnameReroll.Location = New Point(1040, 839)
        Me.DBnameReroll.Name = "DBnameReroll"
        Me.DBnameReroll.Text = "Names"
        Me.DBratingReroll.Location = New Point(1120, 839)
        Me.DBratingReroll.Name = "DBratingReroll"
        Me.DBratingReroll.Text = "Ratings"
        Me.DBnameField.Location = New Point(3, 3)
        Me.DBnameField.Name = "DBnameField"
        Me.DBnameField.Size = New Size(180, 20)
        Me.DBnameField.Tag = "0"
        Me.DBPallReroll.Location = New Point(190, 2)
        Me.DBPallReroll.Name = "DBPallReroll"
        Me.DBPallReroll.Text = "Reroll"
        Me.DBPnameReroll.Location = New Point(270, 2)
        Me.DBPnameReroll.Name = "DBPnameReroll"
        Me.DBPnameReroll.Text = "Name"
        Me.DBPratingReroll.Location = New Point(350, 2)
        Me.DBPratingReroll.Name = "DBPratingReroll"
        Me.DBPratingReroll.Text = "Ratings"
        Me.Label47.AutoSize = True
        Me.Label47.Location = New Point(3, 33)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Pass"
        Me.DBchangePass.Items.AddRange(New Object() {"100", "97", "94", "91", "88", "85", "82", "79", "76", "73", "70"})
        Me.DBchangePass.Location = New Point(38, 30)
        Me.DBchangePass.Name = "DBchangePass"
        Me.DBchangePass.Size = New Size(85, 21)
        Me.DBchangePass.Tag = "1"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New Point(128, 33)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Run"
        Me.DBchangeRun.Items.AddRange(New Object() {"100", "95", "90", "86", "82", "78", "74", "70"})
        Me.DBchangeRun.Location = New Point(163, 30)
        Me.DBchangeRun.Name = "DBchangeRun"
        Me.DBchangeRun.Size = New Size(85, 21)
        Me.DBchangeRun.Tag = "2"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New Point(253, 33)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Blitz"
        Me.DBchangeBlitz.Items.AddRange(New Object() {"100", "95", "90", "84", "82", "80", "78", "74", "70"})
        Me.DBchangeBlitz.Location = New Point(288, 30)
        Me.DBchangeBlitz.Name = "DBchangeBlitz"
        Me.DBchangeBlitz.Size = New Size(85, 21)
        Me.DBchangeBlitz.Tag = "3"
        Me.Label45.AutoSize = True
        Me.Label45.Location = New Point(3, 58)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "KR"
        Me.DBchangeKR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.DBchangeKR.Location = New Point(38, 55)
        Me.DBchangeKR.Name = "DBchangeKR"
        Me.DBchangeKR.Size = New Size(85, 21)
        Me.DBchangeKR.Tag = "4"
        Me.Label44.AutoSize = True
        Me.Label44.Location = New Point(128, 58)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "PR"
        Me.DBchangePR.Items.AddRange(New Object() {"100", "90", "85", "80", "70"})
        Me.DBchangePR.Location = New Point(163, 55)
        Me.DBchangePR.Name = "DBchangePR"
        Me.DBchangePR.Size = New Size(85, 21)
        Me.DBchangePR.Tag = "5"
        Me.DBeditPanel.Controls.AddRange(New Control() {Me.DBnameField, Me.DBPallReroll, Me.DBPnameReroll, Me.DBPratingReroll, Me.Label47, Me.DBchangePass, Me.Label48, Me.DBchangeRun, Me.Label46, Me.DBchangeBlitz, Me.Label45, Me.DBchangeKR, Me.Label44, Me.DBchangePR})
        Me.DBeditPanel.Location = New Point(890, 867)
        Me.DBeditPanel.Name = "DBeditPanel"
        Me.DBeditPanel.Size = New Size(430, 80)
        Me.DBeditPanel.Visible = False
        '
        'Draftclassmaker
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1330, 960)
        Me.Controls.AddRange(New Control() {Me.DraftClassName, Me.QBclass, Me.QB_count, Me.QBeditPanel, Me.RBclass, Me.RB_count, Me.RBeditPanel, Me.Label29, Me.WRclass, Me.WR_count, Me.WRallReroll, Me.WRnameReroll, Me.WRratingReroll, Me.WReditPanel, Me.Label30, Me.OLclass, Me.OL_count, Me.OLallReroll, Me.OLnameReroll, Me.OLratingReroll, Me.OLeditPanel, Me.Label31, Me.KRPRclass, Me.KRPR_count, Me.KRPRallReroll, Me.KRPRnameReroll, Me.KRPRratingReroll, Me.KRPReditPanel, Me.Label36, Me.KPclass, Me.KP_count, Me.KPallReroll, Me.KPnameReroll, Me.KPratingReroll, Me.KPeditPanel, Me.Label50, Me.DLclass, Me.DL_count, Me.DLallReroll, Me.DLnameReroll, Me.DLratingReroll, Me.DLeditPanel, Me.Label49, Me.LBclass, Me.LB_count, Me.LBallReroll, Me.LBnameReroll, Me.LBratingReroll, Me.LBeditPanel, Me.Label43, Me.DBclass, Me.DB_count, Me.DBallReroll, Me.DBnameReroll, Me.DBratingReroll, Me.DBeditPanel})
        Me.Name = "Draftclassmaker"
        Me.Text = "Draft Class Creator"
        CType(Me.QBclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RBclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WRclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OLclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KRPRclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DLclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LBclass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBclass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DraftClassName As TextBox
    Friend WithEvents QBclass As DataGridView
    Friend WithEvents QB_count As ComboBox
    Friend WithEvents QBeditPanel As Panel
    Friend WithEvents QBnamefield As TextBox
    Friend WithEvents QBchangePass As ComboBox
    Friend WithEvents QBchangeAUD As ComboBox
    Friend WithEvents QBchangeRun As ComboBox
    Friend WithEvents QBchangeMobile As ComboBox
    Friend WithEvents RB_count As ComboBox
    Friend WithEvents RBeditPanel As Panel
    Friend WithEvents RBchangePR As ComboBox
    Friend WithEvents WR_count As ComboBox
    Friend WithEvents OL_count As ComboBox
    Friend WithEvents KRPR_count As ComboBox
    Friend WithEvents KP_count As ComboBox
    Friend WithEvents DL_count As ComboBox
    Friend WithEvents DLnameField As TextBox
    Friend WithEvents DLchangePass As ComboBox
    Friend WithEvents DLchangeRun As ComboBox
    Friend WithEvents DLchangeBlitz As ComboBox
    Friend WithEvents LB_count As ComboBox
    Friend WithEvents DB_count As ComboBox
End Class
