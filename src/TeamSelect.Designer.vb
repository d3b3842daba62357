<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TeamSelect
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.vAccent = New System.Windows.Forms.Label()
        Me.vpoSTAR = New System.Windows.Forms.Label()
        Me.vroSTAR = New System.Windows.Forms.Label()
        Me.vpdSTAR = New System.Windows.Forms.Label()
        Me.vrdSTAR = New System.Windows.Forms.Label()
        Me.voffbutton = New System.Windows.Forms.Button()
        Me.vdefbutton = New System.Windows.Forms.Button()
        Me.voffensebox = New System.Windows.Forms.Label()
        Me.vdefensebox = New System.Windows.Forms.Label()
        Me.vcoordinator = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.haccent = New System.Windows.Forms.Label()
        Me.hpoSTAR = New System.Windows.Forms.Label()
        Me.hroSTAR = New System.Windows.Forms.Label()
        Me.hpdSTAR = New System.Windows.Forms.Label()
        Me.hrdSTAR = New System.Windows.Forms.Label()
        Me.hoffbutton = New System.Windows.Forms.Button()
        Me.hdefbutton = New System.Windows.Forms.Button()
        Me.hoffensebox = New System.Windows.Forms.Label()
        Me.hdefensebox = New System.Windows.Forms.Label()
        Me.hcoordinator = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Stadiumname1 = New System.Windows.Forms.Label()
        Me.cityname1 = New System.Windows.Forms.Label()
        Me.weatherbox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.QLengthBOX = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OTlengthBOX = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PXPspeedBOX = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PATBOX = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.KOfromBOX = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PenaltyBOX = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.InjuryBOX = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SoundBOX = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.allowAuds = New System.Windows.Forms.Button()
        Me.vQBData = New System.Windows.Forms.DataGridView()
        Me.vRBData = New System.Windows.Forms.DataGridView()
        Me.vWRdata = New System.Windows.Forms.DataGridView()
        Me.vOLdata = New System.Windows.Forms.DataGridView()
        Me.vKdata = New System.Windows.Forms.DataGridView()
        Me.vKRdata = New System.Windows.Forms.DataGridView()
        Me.vDLdata = New System.Windows.Forms.DataGridView()
        Me.vLBdata = New System.Windows.Forms.DataGridView()
        Me.vDBdata = New System.Windows.Forms.DataGridView()
        Me.hQBdata = New System.Windows.Forms.DataGridView()
        Me.hRBdata = New System.Windows.Forms.DataGridView()
        Me.hWRdata = New System.Windows.Forms.DataGridView()
        Me.hOLdata = New System.Windows.Forms.DataGridView()
        Me.hKdata = New System.Windows.Forms.DataGridView()
        Me.hKRdata = New System.Windows.Forms.DataGridView()
        Me.hDLdata = New System.Windows.Forms.DataGridView()
        Me.hLBdata = New System.Windows.Forms.DataGridView()
        Me.hDBdata = New System.Windows.Forms.DataGridView()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.weatherbox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vQBData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vRBData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vWRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vOLdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vKdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vKRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vDLdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vLBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vDBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hQBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hRBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hWRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hOLdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hKdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hKRdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hDLdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hLBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hDBdata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.weatherbox1)
        Me.Panel1.Controls.Add(Me.cityname1)
        Me.Panel1.Controls.Add(Me.Stadiumname1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.hcoordinator)
        Me.Panel1.Controls.Add(Me.hdefensebox)
        Me.Panel1.Controls.Add(Me.hoffensebox)
        Me.Panel1.Controls.Add(Me.hdefbutton)
        Me.Panel1.Controls.Add(Me.hoffbutton)
        Me.Panel1.Controls.Add(Me.hrdSTAR)
        Me.Panel1.Controls.Add(Me.hpdSTAR)
        Me.Panel1.Controls.Add(Me.hroSTAR)
        Me.Panel1.Controls.Add(Me.hpoSTAR)
        Me.Panel1.Controls.Add(Me.haccent)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.vcoordinator)
        Me.Panel1.Controls.Add(Me.vdefensebox)
        Me.Panel1.Controls.Add(Me.voffensebox)
        Me.Panel1.Controls.Add(Me.vdefbutton)
        Me.Panel1.Controls.Add(Me.voffbutton)
        Me.Panel1.Controls.Add(Me.vrdSTAR)
        Me.Panel1.Controls.Add(Me.vpdSTAR)
        Me.Panel1.Controls.Add(Me.vroSTAR)
        Me.Panel1.Controls.Add(Me.vpoSTAR)
        Me.Panel1.Controls.Add(Me.vAccent)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(990, 620)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.allowAuds)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.SoundBOX)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.InjuryBOX)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.PenaltyBOX)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.KOfromBOX)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.PATBOX)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.PXPspeedBOX)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.OTlengthBOX)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.QLengthBOX)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(990, 130)
        Me.Panel2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.hDBdata)
        Me.Panel3.Controls.Add(Me.hLBdata)
        Me.Panel3.Controls.Add(Me.hDLdata)
        Me.Panel3.Controls.Add(Me.hKRdata)
        Me.Panel3.Controls.Add(Me.hKdata)
        Me.Panel3.Controls.Add(Me.hOLdata)
        Me.Panel3.Controls.Add(Me.hWRdata)
        Me.Panel3.Controls.Add(Me.hRBdata)
        Me.Panel3.Controls.Add(Me.hQBdata)
        Me.Panel3.Controls.Add(Me.vDBdata)
        Me.Panel3.Controls.Add(Me.vLBdata)
        Me.Panel3.Controls.Add(Me.vDLdata)
        Me.Panel3.Controls.Add(Me.vKRdata)
        Me.Panel3.Controls.Add(Me.vKdata)
        Me.Panel3.Controls.Add(Me.vOLdata)
        Me.Panel3.Controls.Add(Me.vWRdata)
        Me.Panel3.Controls.Add(Me.vRBData)
        Me.Panel3.Controls.Add(Me.vQBData)
        Me.Panel3.Location = New System.Drawing.Point(0, 130)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(990, 495)
        Me.Panel3.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(470, 30)
        Me.Button3.Text = "VISITOR TEAM"
        '
        'Label3
        '
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Location = New System.Drawing.Point(10, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 30)
        Me.Label3.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(380, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 80)
        '
        'vAccent
        '
        Me.vAccent.Location = New System.Drawing.Point(10, 85)
        Me.vAccent.Name = "vAccent"
        Me.vAccent.Size = New System.Drawing.Size(360, 8)
        Me.vAccent.Text = ""
        '
        'vpoSTAR
        '
        Me.vpoSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vpoSTAR.Location = New System.Drawing.Point(10, 100)
        Me.vpoSTAR.Name = "vpoSTAR"
        Me.vpoSTAR.Size = New System.Drawing.Size(85, 25)
        Me.vpoSTAR.Text = ""
        '
        'vroSTAR
        '
        Me.vroSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vroSTAR.Location = New System.Drawing.Point(100, 100)
        Me.vroSTAR.Name = "vroSTAR"
        Me.vroSTAR.Size = New System.Drawing.Size(85, 25)
        Me.vroSTAR.Text = ""
        '
        'vpdSTAR
        '
        Me.vpdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vpdSTAR.Location = New System.Drawing.Point(190, 100)
        Me.vpdSTAR.Name = "vpdSTAR"
        Me.vpdSTAR.Size = New System.Drawing.Size(85, 25)
        Me.vpdSTAR.Text = ""
        '
        'vrdSTAR
        '
        Me.vrdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vrdSTAR.Location = New System.Drawing.Point(280, 100)
        Me.vrdSTAR.Name = "vrdSTAR"
        Me.vrdSTAR.Size = New System.Drawing.Size(85, 25)
        Me.vrdSTAR.Text = ""
        '
        'voffbutton
        '
        Me.voffbutton.Location = New System.Drawing.Point(110, 140)
        Me.voffbutton.Name = "voffbutton"
        Me.voffbutton.Size = New System.Drawing.Size(100, 30)
        Me.voffbutton.Text = "CPU"
        '
        'vdefbutton
        '
        Me.vdefbutton.Location = New System.Drawing.Point(110, 175)
        Me.vdefbutton.Name = "vdefbutton"
        Me.vdefbutton.Size = New System.Drawing.Size(100, 30)
        Me.vdefbutton.Text = "CPU"
        '
        'voffensebox
        '
        Me.voffensebox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.voffensebox.Location = New System.Drawing.Point(220, 140)
        Me.voffensebox.Name = "voffensebox"
        Me.voffensebox.Size = New System.Drawing.Size(260, 30)
        Me.voffensebox.Text = ""
        '
        'vdefensebox
        '
        Me.vdefensebox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.vdefensebox.Location = New System.Drawing.Point(220, 175)
        Me.vdefensebox.Name = "vdefensebox"
        Me.vdefensebox.Size = New System.Drawing.Size(260, 30)
        Me.vdefensebox.Text = ""
        '
        'vcoordinator
        '
        Me.vcoordinator.Location = New System.Drawing.Point(110, 210)
        Me.vcoordinator.Name = "vcoordinator"
        Me.vcoordinator.Size = New System.Drawing.Size(200, 25)
        Me.vcoordinator.Text = "Coordinator calls plays"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(500, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(470, 30)
        Me.Button4.Text = "HOME TEAM"
        '
        'Label4
        '
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Location = New System.Drawing.Point(500, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 30)
        Me.Label4.Text = ""
        '
        'PictureBox2
        '
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(870, 50)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 80)
        '
        'haccent
        '
        Me.haccent.Location = New System.Drawing.Point(500, 85)
        Me.haccent.Name = "haccent"
        Me.haccent.Size = New System.Drawing.Size(360, 8)
        Me.haccent.Text = ""
        '
        'hpoSTAR
        '
        Me.hpoSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hpoSTAR.Location = New System.Drawing.Point(500, 100)
        Me.hpoSTAR.Name = "hpoSTAR"
        Me.hpoSTAR.Size = New System.Drawing.Size(85, 25)
        Me.hpoSTAR.Text = ""
        '
        'hroSTAR
        '
        Me.hroSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hroSTAR.Location = New System.Drawing.Point(590, 100)
        Me.hroSTAR.Name = "hroSTAR"
        Me.hroSTAR.Size = New System.Drawing.Size(85, 25)
        Me.hroSTAR.Text = ""
        '
        'hpdSTAR
        '
        Me.hpdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hpdSTAR.Location = New System.Drawing.Point(680, 100)
        Me.hpdSTAR.Name = "hpdSTAR"
        Me.hpdSTAR.Size = New System.Drawing.Size(85, 25)
        Me.hpdSTAR.Text = ""
        '
        'hrdSTAR
        '
        Me.hrdSTAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hrdSTAR.Location = New System.Drawing.Point(770, 100)
        Me.hrdSTAR.Name = "hrdSTAR"
        Me.hrdSTAR.Size = New System.Drawing.Size(85, 25)
        Me.hrdSTAR.Text = ""
        '
        'hoffbutton
        '
        Me.hoffbutton.Location = New System.Drawing.Point(600, 140)
        Me.hoffbutton.Name = "hoffbutton"
        Me.hoffbutton.Size = New System.Drawing.Size(100, 30)
        Me.hoffbutton.Text = "CPU"
        '
        'hdefbutton
        '
        Me.hdefbutton.Location = New System.Drawing.Point(600, 175)
        Me.hdefbutton.Name = "hdefbutton"
        Me.hdefbutton.Size = New System.Drawing.Size(100, 30)
        Me.hdefbutton.Text = "CPU"
        '
        'hoffensebox
        '
        Me.hoffensebox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hoffensebox.Location = New System.Drawing.Point(710, 140)
        Me.hoffensebox.Name = "hoffensebox"
        Me.hoffensebox.Size = New System.Drawing.Size(260, 30)
        Me.hoffensebox.Text = ""
        '
        'hdefensebox
        '
        Me.hdefensebox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hdefensebox.Location = New System.Drawing.Point(710, 175)
        Me.hdefensebox.Name = "hdefensebox"
        Me.hdefensebox.Size = New System.Drawing.Size(260, 30)
        Me.hdefensebox.Text = ""
        '
        'hcoordinator
        '
        Me.hcoordinator.Location = New System.Drawing.Point(600, 210)
        Me.hcoordinator.Name = "hcoordinator"
        Me.hcoordinator.Size = New System.Drawing.Size(200, 25)
        Me.hcoordinator.Text = "Coordinator calls plays"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 30)
        Me.Label1.Text = "OFFENSE"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 30)
        Me.Label2.Text = "DEFENSE"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(500, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 30)
        Me.Label5.Text = "OFFENSE"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(500, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 30)
        Me.Label6.Text = "DEFENSE"
        '
        'Stadiumname1
        '
        Me.Stadiumname1.Location = New System.Drawing.Point(10, 250)
        Me.Stadiumname1.Name = "Stadiumname1"
        Me.Stadiumname1.Size = New System.Drawing.Size(360, 25)
        Me.Stadiumname1.Text = ""
        '
        'cityname1
        '
        Me.cityname1.Location = New System.Drawing.Point(10, 280)
        Me.cityname1.Name = "cityname1"
        Me.cityname1.Size = New System.Drawing.Size(360, 25)
        Me.cityname1.Text = ""
        '
        'weatherbox1
        '
        Me.weatherbox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.weatherbox1.Location = New System.Drawing.Point(380, 250)
        Me.weatherbox1.Name = "weatherbox1"
        Me.weatherbox1.Size = New System.Drawing.Size(60, 55)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 25)
        Me.Label7.Text = "Quarter length"
        '
        'QLengthBOX
        '
        Me.QLengthBOX.Items.AddRange(New Object() {"15:00", "12:00", "8:00", "5:00"})
        Me.QLengthBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QLengthBOX.Location = New System.Drawing.Point(170, 10)
        Me.QLengthBOX.Name = "QLengthBOX"
        Me.QLengthBOX.Size = New System.Drawing.Size(150, 30)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(340, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 25)
        Me.Label8.Text = "Overtime length"
        '
        'OTlengthBOX
        '
        Me.OTlengthBOX.Items.AddRange(New Object() {"15:00", "10:00", "5:00"})
        Me.OTlengthBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OTlengthBOX.Location = New System.Drawing.Point(500, 10)
        Me.OTlengthBOX.Name = "OTlengthBOX"
        Me.OTlengthBOX.Size = New System.Drawing.Size(150, 30)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(670, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 25)
        Me.Label9.Text = "Play-by-play speed"
        '
        'PXPspeedBOX
        '
        Me.PXPspeedBOX.Items.AddRange(New Object() {"0.25x", "0.5x", "1x", "1.5x", "2x", "3x", "10x", "100x"})
        Me.PXPspeedBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PXPspeedBOX.Location = New System.Drawing.Point(830, 10)
        Me.PXPspeedBOX.Name = "PXPspeedBOX"
        Me.PXPspeedBOX.Size = New System.Drawing.Size(150, 30)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 25)
        Me.Label10.Text = "PAT snapped from"
        '
        'PATBOX
        '
        Me.PATBOX.Items.AddRange(New Object() {"2", "15"})
        Me.PATBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PATBOX.Location = New System.Drawing.Point(170, 50)
        Me.PATBOX.Name = "PATBOX"
        Me.PATBOX.Size = New System.Drawing.Size(150, 30)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(340, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 25)
        Me.Label11.Text = "Kickoff from"
        '
        'KOfromBOX
        '
        Me.KOfromBOX.Items.AddRange(New Object() {"30", "35", "40"})
        Me.KOfromBOX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KOfromBOX.Location = New System.Drawing.Point(500, 50)
        Me.KOfromBOX.Name = "KOfromBOX"
        Me.KOfromBOX.Size = New System.Drawing.Size(150, 30)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(670, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 25)
        Me.Label12.Text = "Penalties"
        '
        'PenaltyBOX
        '
        Me.PenaltyBOX.Location = New System.Drawing.Point(830, 50)
        Me.PenaltyBOX.Name = "PenaltyBOX"
        Me.PenaltyBOX.Size = New System.Drawing.Size(150, 30)
        Me.PenaltyBOX.Text = "ON"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 25)
        Me.Label13.Text = "Injuries"
        '
        'InjuryBOX
        '
        Me.InjuryBOX.Location = New System.Drawing.Point(170, 90)
        Me.InjuryBOX.Name = "InjuryBOX"
        Me.InjuryBOX.Size = New System.Drawing.Size(150, 30)
        Me.InjuryBOX.Text = "ON"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(340, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 25)
        Me.Label14.Text = "Sound"
        '
        'SoundBOX
        '
        Me.SoundBOX.Location = New System.Drawing.Point(500, 90)
        Me.SoundBOX.Name = "SoundBOX"
        Me.SoundBOX.Size = New System.Drawing.Size(150, 30)
        Me.SoundBOX.Text = "ON"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(670, 95)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 25)
        Me.Label15.Text = "QB audibles"
        '
        'allowAuds
        '
        Me.allowAuds.Location = New System.Drawing.Point(830, 90)
        Me.allowAuds.Name = "allowAuds"
        Me.allowAuds.Size = New System.Drawing.Size(150, 30)
        Me.allowAuds.Text = "ON"
        '
        'vQBData
        '
        Me.vQBData.AllowUserToAddRows = False
        Me.vQBData.ReadOnly = True
        Me.vQBData.RowHeadersVisible = False
        Me.vQBData.Location = New System.Drawing.Point(0, 5)
        Me.vQBData.Name = "vQBData"
        Me.vQBData.Size = New System.Drawing.Size(160, 135)
        '
        'vRBData
        '
        Me.vRBData.AllowUserToAddRows = False
        Me.vRBData.ReadOnly = True
        Me.vRBData.RowHeadersVisible = False
        Me.vRBData.Location = New System.Drawing.Point(165, 5)
        Me.vRBData.Name = "vRBData"
        Me.vRBData.Size = New System.Drawing.Size(160, 135)
        '
        'vWRdata
        '
        Me.vWRdata.AllowUserToAddRows = False
        Me.vWRdata.ReadOnly = True
        Me.vWRdata.RowHeadersVisible = False
        Me.vWRdata.Location = New System.Drawing.Point(330, 5)
        Me.vWRdata.Name = "vWRdata"
        Me.vWRdata.Size = New System.Drawing.Size(160, 135)
        '
        'vOLdata
        '
        Me.vOLdata.AllowUserToAddRows = False
        Me.vOLdata.ReadOnly = True
        Me.vOLdata.RowHeadersVisible = False
        Me.vOLdata.Location = New System.Drawing.Point(0, 145)
        Me.vOLdata.Name = "vOLdata"
        Me.vOLdata.Size = New System.Drawing.Size(160, 135)
        '
        'vKdata
        '
        Me.vKdata.AllowUserToAddRows = False
        Me.vKdata.ReadOnly = True
        Me.vKdata.RowHeadersVisible = False
        Me.vKdata.Location = New System.Drawing.Point(165, 145)
        Me.vKdata.Name = "vKdata"
        Me.vKdata.Size = New System.Drawing.Size(160, 135)
        '
        'vKRdata
        '
        Me.vKRdata.AllowUserToAddRows = False
        Me.vKRdata.ReadOnly = True
        Me.vKRdata.RowHeadersVisible = False
        Me.vKRdata.Location = New System.Drawing.Point(330, 145)
        Me.vKRdata.Name = "vKRdata"
        Me.vKRdata.Size = New System.Drawing.Size(160, 135)
        '
        'vDLdata
        '
        Me.vDLdata.AllowUserToAddRows = False
        Me.vDLdata.ReadOnly = True
        Me.vDLdata.RowHeadersVisible = False
        Me.vDLdata.Location = New System.Drawing.Point(0, 285)
        Me.vDLdata.Name = "vDLdata"
        Me.vDLdata.Size = New System.Drawing.Size(160, 135)
        '
        'vLBdata
        '
        Me.vLBdata.AllowUserToAddRows = False
        Me.vLBdata.ReadOnly = True
        Me.vLBdata.RowHeadersVisible = False
        Me.vLBdata.Location = New System.Drawing.Point(165, 285)
        Me.vLBdata.Name = "vLBdata"
        Me.vLBdata.Size = New System.Drawing.Size(160, 135)
        '
        'vDBdata
        '
        Me.vDBdata.AllowUserToAddRows = False
        Me.vDBdata.ReadOnly = True
        Me.vDBdata.RowHeadersVisible = False
        Me.vDBdata.Location = New System.Drawing.Point(330, 285)
        Me.vDBdata.Name = "vDBdata"
        Me.vDBdata.Size = New System.Drawing.Size(160, 135)
        '
        'hQBdata
        '
        Me.hQBdata.AllowUserToAddRows = False
        Me.hQBdata.ReadOnly = True
        Me.hQBdata.RowHeadersVisible = False
        Me.hQBdata.Location = New System.Drawing.Point(495, 5)
        Me.hQBdata.Name = "hQBdata"
        Me.hQBdata.Size = New System.Drawing.Size(160, 135)
        '
        'hRBdata
        '
        Me.hRBdata.AllowUserToAddRows = False
        Me.hRBdata.ReadOnly = True
        Me.hRBdata.RowHeadersVisible = False
        Me.hRBdata.Location = New System.Drawing.Point(660, 5)
        Me.hRBdata.Name = "hRBdata"
        Me.hRBdata.Size = New System.Drawing.Size(160, 135)
        '
        'hWRdata
        '
        Me.hWRdata.AllowUserToAddRows = False
        Me.hWRdata.ReadOnly = True
        Me.hWRdata.RowHeadersVisible = False
        Me.hWRdata.Location = New System.Drawing.Point(825, 5)
        Me.hWRdata.Name = "hWRdata"
        Me.hWRdata.Size = New System.Drawing.Size(160, 135)
        '
        'hOLdata
        '
        Me.hOLdata.AllowUserToAddRows = False
        Me.hOLdata.ReadOnly = True
        Me.hOLdata.RowHeadersVisible = False
        Me.hOLdata.Location = New System.Drawing.Point(495, 145)
        Me.hOLdata.Name = "hOLdata"
        Me.hOLdata.Size = New System.Drawing.Size(160, 135)
        '
        'hKdata
        '
        Me.hKdata.AllowUserToAddRows = False
        Me.hKdata.ReadOnly = True
        Me.hKdata.RowHeadersVisible = False
        Me.hKdata.Location = New System.Drawing.Point(660, 145)
        Me.hKdata.Name = "hKdata"
        Me.hKdata.Size = New System.Drawing.Size(160, 135)
        '
        'hKRdata
        '
        Me.hKRdata.AllowUserToAddRows = False
        Me.hKRdata.ReadOnly = True
        Me.hKRdata.RowHeadersVisible = False
        Me.hKRdata.Location = New System.Drawing.Point(825, 145)
        Me.hKRdata.Name = "hKRdata"
        Me.hKRdata.Size = New System.Drawing.Size(160, 135)
        '
        'hDLdata
        '
        Me.hDLdata.AllowUserToAddRows = False
        Me.hDLdata.ReadOnly = True
        Me.hDLdata.RowHeadersVisible = False
        Me.hDLdata.Location = New System.Drawing.Point(495, 285)
        Me.hDLdata.Name = "hDLdata"
        Me.hDLdata.Size = New System.Drawing.Size(160, 135)
        '
        'hLBdata
        '
        Me.hLBdata.AllowUserToAddRows = False
        Me.hLBdata.ReadOnly = True
        Me.hLBdata.RowHeadersVisible = False
        Me.hLBdata.Location = New System.Drawing.Point(660, 285)
        Me.hLBdata.Name = "hLBdata"
        Me.hLBdata.Size = New System.Drawing.Size(160, 135)
        '
        'hDBdata
        '
        Me.hDBdata.AllowUserToAddRows = False
        Me.hDBdata.ReadOnly = True
        Me.hDBdata.RowHeadersVisible = False
        Me.hDBdata.Location = New System.Drawing.Point(825, 285)
        Me.hDBdata.Name = "hDBdata"
        Me.hDBdata.Size = New System.Drawing.Size(160, 135)
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(680, 630)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 40)
        Me.Button7.Text = "NEXT"
        '
        'Button2
        '
        Me.Button2.Visible = False
        Me.Button2.Location = New System.Drawing.Point(680, 630)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 40)
        Me.Button2.Text = "PLAY"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 630)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 40)
        Me.Button1.Text = "MAIN MENU"
        '
        'TeamSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 680)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TeamSelect"
        Me.Text = "PELNORIX Football - Team Select"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.weatherbox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vQBData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vRBData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vWRdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vOLdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vKdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vKRdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vDLdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vLBdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vDBdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hQBdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hRBdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hWRdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hOLdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hKdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hKRdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hDLdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hLBdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hDBdata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents vAccent As Label
    Friend WithEvents vpoSTAR As Label
    Friend WithEvents vroSTAR As Label
    Friend WithEvents vpdSTAR As Label
    Friend WithEvents vrdSTAR As Label
    Friend WithEvents voffbutton As Button
    Friend WithEvents vdefbutton As Button
    Friend WithEvents voffensebox As Label
    Friend WithEvents vdefensebox As Label
    Friend WithEvents vcoordinator As CheckBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents haccent As Label
    Friend WithEvents hpoSTAR As Label
    Friend WithEvents hroSTAR As Label
    Friend WithEvents hpdSTAR As Label
    Friend WithEvents hrdSTAR As Label
    Friend WithEvents hoffbutton As Button
    Friend WithEvents hdefbutton As Button
    Friend WithEvents hoffensebox As Label
    Friend WithEvents hdefensebox As Label
    Friend WithEvents hcoordinator As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Stadiumname1 As Label
    Friend WithEvents cityname1 As Label
    Friend WithEvents weatherbox1 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents QLengthBOX As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents OTlengthBOX As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents PXPspeedBOX As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents PATBOX As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents KOfromBOX As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents PenaltyBOX As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents InjuryBOX As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents SoundBOX As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents allowAuds As Button
    Friend WithEvents vQBData As DataGridView
    Friend WithEvents vRBData As DataGridView
    Friend WithEvents vWRdata As DataGridView
    Friend WithEvents vOLdata As DataGridView
    Friend WithEvents vKdata As DataGridView
    Friend WithEvents vKRdata As DataGridView
    Friend WithEvents vDLdata As DataGridView
    Friend WithEvents vLBdata As DataGridView
    Friend WithEvents vDBdata As DataGridView
    Friend WithEvents hQBdata As DataGridView
    Friend WithEvents hRBdata As DataGridView
    Friend WithEvents hWRdata As DataGridView
    Friend WithEvents hOLdata As DataGridView
    Friend WithEvents hKdata As DataGridView
    Friend WithEvents hKRdata As DataGridView
    Friend WithEvents hDLdata As DataGridView
    Friend WithEvents hLBdata As DataGridView
    Friend WithEvents hDBdata As DataGridView
    Friend WithEvents Button7 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
