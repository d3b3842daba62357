Partial Public Class StadiumEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DECRedit = New System.Windows.Forms.TextBox()
        Me.NOVRedit = New System.Windows.Forms.TextBox()
        Me.OCTRedit = New System.Windows.Forms.TextBox()
        Me.SEPRedit = New System.Windows.Forms.TextBox()
        Me.AUGRedit = New System.Windows.Forms.TextBox()
        Me.JULRedit = New System.Windows.Forms.TextBox()
        Me.JUNRedit = New System.Windows.Forms.TextBox()
        Me.MAYRedit = New System.Windows.Forms.TextBox()
        Me.APRRedit = New System.Windows.Forms.TextBox()
        Me.MARRedit = New System.Windows.Forms.TextBox()
        Me.FEBRedit = New System.Windows.Forms.TextBox()
        Me.JANRedit = New System.Windows.Forms.TextBox()
        Me.DECTedit = New System.Windows.Forms.TextBox()
        Me.NOVTedit = New System.Windows.Forms.TextBox()
        Me.OCTTedit = New System.Windows.Forms.TextBox()
        Me.SEPTedit = New System.Windows.Forms.TextBox()
        Me.AUGTedit = New System.Windows.Forms.TextBox()
        Me.JULTedit = New System.Windows.Forms.TextBox()
        Me.JUNTedit = New System.Windows.Forms.TextBox()
        Me.MAYTedit = New System.Windows.Forms.TextBox()
        Me.APRTedit = New System.Windows.Forms.TextBox()
        Me.MARTedit = New System.Windows.Forms.TextBox()
        Me.FEBTedit = New System.Windows.Forms.TextBox()
        Me.JANTedit = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.isretractable = New System.Windows.Forms.CheckBox()
        Me.isadome = New System.Windows.Forms.CheckBox()
        Me.Stadiumnameload = New System.Windows.Forms.TextBox()
        Me.citynameload = New System.Windows.Forms.TextBox()
        Me.presetplacelist = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.capacityload = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.windSpeedBox = New System.Windows.Forms.ComboBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LoadFromTeam = New System.Windows.Forms.Button()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "City"
        Me.citynameload.Location = New System.Drawing.Point(90, 12)
        Me.citynameload.Name = "citynameload"
        Me.citynameload.Size = New System.Drawing.Size(200, 20)
        Me.citynameload.TabIndex = 1
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Stadium"
        Me.Stadiumnameload.Location = New System.Drawing.Point(90, 38)
        Me.Stadiumnameload.Name = "Stadiumnameload"
        Me.Stadiumnameload.Size = New System.Drawing.Size(200, 20)
        Me.Stadiumnameload.TabIndex = 3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Capacity"
        Me.capacityload.Location = New System.Drawing.Point(90, 64)
        Me.capacityload.Name = "capacityload"
        Me.capacityload.Size = New System.Drawing.Size(80, 20)
        Me.capacityload.TabIndex = 5
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Wind"
        Me.windSpeedBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.windSpeedBox.Location = New System.Drawing.Point(90, 90)
        Me.windSpeedBox.Name = "windSpeedBox"
        Me.windSpeedBox.Size = New System.Drawing.Size(100, 21)
        Me.windSpeedBox.TabIndex = 7
        Me.isadome.AutoSize = True
        Me.isadome.Location = New System.Drawing.Point(310, 12)
        Me.isadome.Name = "isadome"
        Me.isadome.Size = New System.Drawing.Size(120, 17)
        Me.isadome.TabIndex = 8
        Me.isadome.Text = "Dome"
        Me.isretractable.AutoSize = True
        Me.isretractable.Location = New System.Drawing.Point(310, 38)
        Me.isretractable.Name = "isretractable"
        Me.isretractable.Size = New System.Drawing.Size(120, 17)
        Me.isretractable.TabIndex = 9
        Me.isretractable.Text = "Retractable roof"
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(310, 67)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Preset"
        Me.presetplacelist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.presetplacelist.Location = New System.Drawing.Point(360, 64)
        Me.presetplacelist.Name = "presetplacelist"
        Me.presetplacelist.Size = New System.Drawing.Size(200, 21)
        Me.presetplacelist.TabIndex = 11
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.JANTedit)
        Me.Panel1.Controls.Add(Me.FEBTedit)
        Me.Panel1.Controls.Add(Me.MARTedit)
        Me.Panel1.Controls.Add(Me.APRTedit)
        Me.Panel1.Controls.Add(Me.MAYTedit)
        Me.Panel1.Controls.Add(Me.JUNTedit)
        Me.Panel1.Controls.Add(Me.JULTedit)
        Me.Panel1.Controls.Add(Me.AUGTedit)
        Me.Panel1.Controls.Add(Me.SEPTedit)
        Me.Panel1.Controls.Add(Me.OCTTedit)
        Me.Panel1.Controls.Add(Me.NOVTedit)
        Me.Panel1.Controls.Add(Me.DECTedit)
        Me.Panel1.Controls.Add(Me.JANRedit)
        Me.Panel1.Controls.Add(Me.FEBRedit)
        Me.Panel1.Controls.Add(Me.MARRedit)
        Me.Panel1.Controls.Add(Me.APRRedit)
        Me.Panel1.Controls.Add(Me.MAYRedit)
        Me.Panel1.Controls.Add(Me.JUNRedit)
        Me.Panel1.Controls.Add(Me.JULRedit)
        Me.Panel1.Controls.Add(Me.AUGRedit)
        Me.Panel1.Controls.Add(Me.SEPRedit)
        Me.Panel1.Controls.Add(Me.OCTRedit)
        Me.Panel1.Controls.Add(Me.NOVRedit)
        Me.Panel1.Controls.Add(Me.DECRedit)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(12, 125)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 80)
        Me.Panel1.TabIndex = 12
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(80, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "JAN to DEC, left to right"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Temp (F)"
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(5, 54)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Rain (in)"
        Me.JANTedit.Location = New System.Drawing.Point(80, 25)
        Me.JANTedit.Name = "JANTedit"
        Me.JANTedit.Size = New System.Drawing.Size(40, 20)
        Me.JANTedit.TabIndex = 16
        Me.FEBTedit.Location = New System.Drawing.Point(124, 25)
        Me.FEBTedit.Name = "FEBTedit"
        Me.FEBTedit.Size = New System.Drawing.Size(40, 20)
        Me.FEBTedit.TabIndex = 17
        Me.MARTedit.Location = New System.Drawing.Point(168, 25)
        Me.MARTedit.Name = "MARTedit"
        Me.MARTedit.Size = New System.Drawing.Size(40, 20)
        Me.MARTedit.TabIndex = 18
        Me.APRTedit.Location = New System.Drawing.Point(212, 25)
        Me.APRTedit.Name = "APRTedit"
        Me.APRTedit.Size = New System.Drawing.Size(40, 20)
        Me.APRTedit.TabIndex = 19
        Me.MAYTedit.Location = New System.Drawing.Point(256, 25)
        Me.MAYTedit.Name = "MAYTedit"
        Me.MAYTedit.Size = New System.Drawing.Size(40, 20)
        Me.MAYTedit.TabIndex = 20
        Me.JUNTedit.Location = New System.Drawing.Point(300, 25)
        Me.JUNTedit.Name = "JUNTedit"
        Me.JUNTedit.Size = New System.Drawing.Size(40, 20)
        Me.JUNTedit.TabIndex = 21
        Me.JULTedit.Location = New System.Drawing.Point(344, 25)
        Me.JULTedit.Name = "JULTedit"
        Me.JULTedit.Size = New System.Drawing.Size(40, 20)
        Me.JULTedit.TabIndex = 22
        Me.AUGTedit.Location = New System.Drawing.Point(388, 25)
        Me.AUGTedit.Name = "AUGTedit"
        Me.AUGTedit.Size = New System.Drawing.Size(40, 20)
        Me.AUGTedit.TabIndex = 23
        Me.SEPTedit.Location = New System.Drawing.Point(432, 25)
        Me.SEPTedit.Name = "SEPTedit"
        Me.SEPTedit.Size = New System.Drawing.Size(40, 20)
        Me.SEPTedit.TabIndex = 24
        Me.OCTTedit.Location = New System.Drawing.Point(476, 25)
        Me.OCTTedit.Name = "OCTTedit"
        Me.OCTTedit.Size = New System.Drawing.Size(40, 20)
        Me.OCTTedit.TabIndex = 25
        Me.NOVTedit.Location = New System.Drawing.Point(520, 25)
        Me.NOVTedit.Name = "NOVTedit"
        Me.NOVTedit.Size = New System.Drawing.Size(40, 20)
        Me.NOVTedit.TabIndex = 26
        Me.DECTedit.Location = New System.Drawing.Point(564, 25)
        Me.DECTedit.Name = "DECTedit"
        Me.DECTedit.Size = New System.Drawing.Size(40, 20)
        Me.DECTedit.TabIndex = 27
        Me.JANRedit.Location = New System.Drawing.Point(80, 51)
        Me.JANRedit.Name = "JANRedit"
        Me.JANRedit.Size = New System.Drawing.Size(40, 20)
        Me.JANRedit.TabIndex = 28
        Me.FEBRedit.Location = New System.Drawing.Point(124, 51)
        Me.FEBRedit.Name = "FEBRedit"
        Me.FEBRedit.Size = New System.Drawing.Size(40, 20)
        Me.FEBRedit.TabIndex = 29
        Me.MARRedit.Location = New System.Drawing.Point(168, 51)
        Me.MARRedit.Name = "MARRedit"
        Me.MARRedit.Size = New System.Drawing.Size(40, 20)
        Me.MARRedit.TabIndex = 30
        Me.APRRedit.Location = New System.Drawing.Point(212, 51)
        Me.APRRedit.Name = "APRRedit"
        Me.APRRedit.Size = New System.Drawing.Size(40, 20)
        Me.APRRedit.TabIndex = 31
        Me.MAYRedit.Location = New System.Drawing.Point(256, 51)
        Me.MAYRedit.Name = "MAYRedit"
        Me.MAYRedit.Size = New System.Drawing.Size(40, 20)
        Me.MAYRedit.TabIndex = 32
        Me.JUNRedit.Location = New System.Drawing.Point(300, 51)
        Me.JUNRedit.Name = "JUNRedit"
        Me.JUNRedit.Size = New System.Drawing.Size(40, 20)
        Me.JUNRedit.TabIndex = 33
        Me.JULRedit.Location = New System.Drawing.Point(344, 51)
        Me.JULRedit.Name = "JULRedit"
        Me.JULRedit.Size = New System.Drawing.Size(40, 20)
        Me.JULRedit.TabIndex = 34
        Me.AUGRedit.Location = New System.Drawing.Point(388, 51)
        Me.AUGRedit.Name = "AUGRedit"
        Me.AUGRedit.Size = New System.Drawing.Size(40, 20)
        Me.AUGRedit.TabIndex = 35
        Me.SEPRedit.Location = New System.Drawing.Point(432, 51)
        Me.SEPRedit.Name = "SEPRedit"
        Me.SEPRedit.Size = New System.Drawing.Size(40, 20)
        Me.SEPRedit.TabIndex = 36
        Me.OCTRedit.Location = New System.Drawing.Point(476, 51)
        Me.OCTRedit.Name = "OCTRedit"
        Me.OCTRedit.Size = New System.Drawing.Size(40, 20)
        Me.OCTRedit.TabIndex = 37
        Me.NOVRedit.Location = New System.Drawing.Point(520, 51)
        Me.NOVRedit.Name = "NOVRedit"
        Me.NOVRedit.Size = New System.Drawing.Size(40, 20)
        Me.NOVRedit.TabIndex = 38
        Me.DECRedit.Location = New System.Drawing.Point(564, 51)
        Me.DECRedit.Name = "DECRedit"
        Me.DECRedit.Size = New System.Drawing.Size(40, 20)
        Me.DECRedit.TabIndex = 39
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 215)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "Monthly weather averages:"
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(160, 215)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 41
        Me.LinkLabel1.Text = "weatherbase.com"
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(12, 240)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 42
        Me.Label49.Text = "A dome keeps no weather; a retractable roof keeps January's temperature."
        Me.LoadFromTeam.Location = New System.Drawing.Point(12, 270)
        Me.LoadFromTeam.Name = "LoadFromTeam"
        Me.LoadFromTeam.Size = New System.Drawing.Size(140, 25)
        Me.LoadFromTeam.TabIndex = 43
        Me.LoadFromTeam.Text = "LOAD FROM TEAM"
        Me.Button4.Location = New System.Drawing.Point(160, 270)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 25)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "SAVE TO TEAM"
        Me.Button1.Location = New System.Drawing.Point(308, 270)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "SAVE CHANGES"
        Me.Button1.Visible = False
        Me.Button2.Location = New System.Drawing.Point(416, 270)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 25)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "ADD TO LIST"
        Me.Button3.Location = New System.Drawing.Point(524, 270)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 25)
        Me.Button3.TabIndex = 47
        Me.Button3.Text = "MAIN MENU"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 307)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.citynameload)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Stadiumnameload)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.capacityload)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.windSpeedBox)
        Me.Controls.Add(Me.isadome)
        Me.Controls.Add(Me.isretractable)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.presetplacelist)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.LoadFromTeam)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Name = "StadiumEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stadium Editor"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
