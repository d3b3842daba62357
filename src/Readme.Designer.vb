<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Readme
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Readme))
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MainAbout = New System.Windows.Forms.TextBox()
        Me.GeneralLabel = New System.Windows.Forms.Label()
        Me.TimingLabel = New System.Windows.Forms.Label()
        Me.OffensePassLabel = New System.Windows.Forms.Label()
        Me.OffenseRunLabel = New System.Windows.Forms.Label()
        Me.RatingsLabel = New System.Windows.Forms.Label()
        Me.DefensivePlaysLabel = New System.Windows.Forms.Label()
        Me.SpecialTeamsLabel = New System.Windows.Forms.Label()
        Me.OLinemenLabel = New System.Windows.Forms.Label()
        Me.StadiumEditorLabel = New System.Windows.Forms.Label()
        Me.TeamEditorLabel = New System.Windows.Forms.Label()
        Me.CreatorLabel = New System.Windows.Forms.Label()
        Me.TeamSelectLabel = New System.Windows.Forms.Label()
        Me.CPUSTLabel = New System.Windows.Forms.Label()
        Me.CPUDLabel = New System.Windows.Forms.Label()
        Me.CPUOLabel = New System.Windows.Forms.Label()
        Me.PenaltiesLabel = New System.Windows.Forms.Label()
        Me.ThanksLabel = New System.Windows.Forms.Label()
        Me.SavingLabel = New System.Windows.Forms.Label()
        Me.DeveloperLabel = New System.Windows.Forms.Label()
        Me.TraderLabel = New System.Windows.Forms.Label()
        Me.MissingLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(27, 4)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(226, 29)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "About PELNORIX Football"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(294, 647)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(227, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "MAIN MENU"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(528, 647)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(227, 28)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "VISIT WEBSITE"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MainAbout
        '
        Me.MainAbout.BackColor = System.Drawing.Color.White
        Me.MainAbout.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainAbout.Location = New System.Drawing.Point(292, 15)
        Me.MainAbout.Margin = New System.Windows.Forms.Padding(4)
        Me.MainAbout.Multiline = True
        Me.MainAbout.Name = "MainAbout"
        Me.MainAbout.ReadOnly = True
        Me.MainAbout.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MainAbout.Size = New System.Drawing.Size(811, 624)
        Me.MainAbout.TabIndex = 4
        '
        'GeneralLabel
        '
        Me.GeneralLabel.BackColor = System.Drawing.Color.Tan
        Me.GeneralLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GeneralLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralLabel.ForeColor = System.Drawing.Color.Navy
        Me.GeneralLabel.Location = New System.Drawing.Point(7, 47)
        Me.GeneralLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.GeneralLabel.Name = "GeneralLabel"
        Me.GeneralLabel.Size = New System.Drawing.Size(280, 25)
        Me.GeneralLabel.TabIndex = 5
        Me.GeneralLabel.Text = "General"
        Me.GeneralLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimingLabel
        '
        Me.TimingLabel.BackColor = System.Drawing.Color.Tan
        Me.TimingLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TimingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingLabel.ForeColor = System.Drawing.Color.Navy
        Me.TimingLabel.Location = New System.Drawing.Point(7, 103)
        Me.TimingLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TimingLabel.Name = "TimingLabel"
        Me.TimingLabel.Size = New System.Drawing.Size(280, 25)
        Me.TimingLabel.TabIndex = 6
        Me.TimingLabel.Text = "Timing / Timeouts"
        Me.TimingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OffensePassLabel
        '
        Me.OffensePassLabel.BackColor = System.Drawing.Color.Tan
        Me.OffensePassLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OffensePassLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffensePassLabel.ForeColor = System.Drawing.Color.Navy
        Me.OffensePassLabel.Location = New System.Drawing.Point(7, 160)
        Me.OffensePassLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OffensePassLabel.Name = "OffensePassLabel"
        Me.OffensePassLabel.Size = New System.Drawing.Size(280, 25)
        Me.OffensePassLabel.TabIndex = 8
        Me.OffensePassLabel.Text = "Offense - Pass plays"
        Me.OffensePassLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OffenseRunLabel
        '
        Me.OffenseRunLabel.BackColor = System.Drawing.Color.Tan
        Me.OffenseRunLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OffenseRunLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffenseRunLabel.ForeColor = System.Drawing.Color.Navy
        Me.OffenseRunLabel.Location = New System.Drawing.Point(7, 132)
        Me.OffenseRunLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OffenseRunLabel.Name = "OffenseRunLabel"
        Me.OffenseRunLabel.Size = New System.Drawing.Size(280, 25)
        Me.OffenseRunLabel.TabIndex = 7
        Me.OffenseRunLabel.Text = "Offense - Run plays"
        Me.OffenseRunLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RatingsLabel
        '
        Me.RatingsLabel.BackColor = System.Drawing.Color.Tan
        Me.RatingsLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RatingsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RatingsLabel.ForeColor = System.Drawing.Color.Navy
        Me.RatingsLabel.Location = New System.Drawing.Point(7, 273)
        Me.RatingsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RatingsLabel.Name = "RatingsLabel"
        Me.RatingsLabel.Size = New System.Drawing.Size(280, 25)
        Me.RatingsLabel.TabIndex = 12
        Me.RatingsLabel.Text = "Player / Team Ratings"
        Me.RatingsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DefensivePlaysLabel
        '
        Me.DefensivePlaysLabel.BackColor = System.Drawing.Color.Tan
        Me.DefensivePlaysLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DefensivePlaysLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefensivePlaysLabel.ForeColor = System.Drawing.Color.Navy
        Me.DefensivePlaysLabel.Location = New System.Drawing.Point(7, 245)
        Me.DefensivePlaysLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DefensivePlaysLabel.Name = "DefensivePlaysLabel"
        Me.DefensivePlaysLabel.Size = New System.Drawing.Size(280, 25)
        Me.DefensivePlaysLabel.TabIndex = 11
        Me.DefensivePlaysLabel.Text = "Defensive Plays"
        Me.DefensivePlaysLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpecialTeamsLabel
        '
        Me.SpecialTeamsLabel.BackColor = System.Drawing.Color.Tan
        Me.SpecialTeamsLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpecialTeamsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialTeamsLabel.ForeColor = System.Drawing.Color.Navy
        Me.SpecialTeamsLabel.Location = New System.Drawing.Point(7, 217)
        Me.SpecialTeamsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SpecialTeamsLabel.Name = "SpecialTeamsLabel"
        Me.SpecialTeamsLabel.Size = New System.Drawing.Size(280, 25)
        Me.SpecialTeamsLabel.TabIndex = 10
        Me.SpecialTeamsLabel.Text = "Special Teams"
        Me.SpecialTeamsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OLinemenLabel
        '
        Me.OLinemenLabel.BackColor = System.Drawing.Color.Tan
        Me.OLinemenLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OLinemenLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLinemenLabel.ForeColor = System.Drawing.Color.Navy
        Me.OLinemenLabel.Location = New System.Drawing.Point(7, 188)
        Me.OLinemenLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OLinemenLabel.Name = "OLinemenLabel"
        Me.OLinemenLabel.Size = New System.Drawing.Size(280, 25)
        Me.OLinemenLabel.TabIndex = 9
        Me.OLinemenLabel.Text = "Offensive Linemen"
        Me.OLinemenLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StadiumEditorLabel
        '
        Me.StadiumEditorLabel.BackColor = System.Drawing.Color.Tan
        Me.StadiumEditorLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StadiumEditorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StadiumEditorLabel.ForeColor = System.Drawing.Color.Navy
        Me.StadiumEditorLabel.Location = New System.Drawing.Point(7, 500)
        Me.StadiumEditorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StadiumEditorLabel.Name = "StadiumEditorLabel"
        Me.StadiumEditorLabel.Size = New System.Drawing.Size(280, 25)
        Me.StadiumEditorLabel.TabIndex = 20
        Me.StadiumEditorLabel.Text = "Stadium Editor"
        Me.StadiumEditorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TeamEditorLabel
        '
        Me.TeamEditorLabel.BackColor = System.Drawing.Color.Tan
        Me.TeamEditorLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TeamEditorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeamEditorLabel.ForeColor = System.Drawing.Color.Navy
        Me.TeamEditorLabel.Location = New System.Drawing.Point(7, 471)
        Me.TeamEditorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeamEditorLabel.Name = "TeamEditorLabel"
        Me.TeamEditorLabel.Size = New System.Drawing.Size(280, 25)
        Me.TeamEditorLabel.TabIndex = 19
        Me.TeamEditorLabel.Text = "Team Editor"
        Me.TeamEditorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CreatorLabel
        '
        Me.CreatorLabel.BackColor = System.Drawing.Color.Tan
        Me.CreatorLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreatorLabel.ForeColor = System.Drawing.Color.Navy
        Me.CreatorLabel.Location = New System.Drawing.Point(7, 443)
        Me.CreatorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CreatorLabel.Name = "CreatorLabel"
        Me.CreatorLabel.Size = New System.Drawing.Size(280, 25)
        Me.CreatorLabel.TabIndex = 18
        Me.CreatorLabel.Text = "Team Creator"
        Me.CreatorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TeamSelectLabel
        '
        Me.TeamSelectLabel.BackColor = System.Drawing.Color.Tan
        Me.TeamSelectLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TeamSelectLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeamSelectLabel.ForeColor = System.Drawing.Color.Navy
        Me.TeamSelectLabel.Location = New System.Drawing.Point(7, 75)
        Me.TeamSelectLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeamSelectLabel.Name = "TeamSelectLabel"
        Me.TeamSelectLabel.Size = New System.Drawing.Size(280, 25)
        Me.TeamSelectLabel.TabIndex = 17
        Me.TeamSelectLabel.Text = "Team Select"
        Me.TeamSelectLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CPUSTLabel
        '
        Me.CPUSTLabel.BackColor = System.Drawing.Color.Tan
        Me.CPUSTLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPUSTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUSTLabel.ForeColor = System.Drawing.Color.Navy
        Me.CPUSTLabel.Location = New System.Drawing.Point(7, 386)
        Me.CPUSTLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CPUSTLabel.Name = "CPUSTLabel"
        Me.CPUSTLabel.Size = New System.Drawing.Size(280, 25)
        Me.CPUSTLabel.TabIndex = 16
        Me.CPUSTLabel.Text = "CPU AI - Special Teams"
        Me.CPUSTLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CPUDLabel
        '
        Me.CPUDLabel.BackColor = System.Drawing.Color.Tan
        Me.CPUDLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPUDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUDLabel.ForeColor = System.Drawing.Color.Navy
        Me.CPUDLabel.Location = New System.Drawing.Point(7, 358)
        Me.CPUDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CPUDLabel.Name = "CPUDLabel"
        Me.CPUDLabel.Size = New System.Drawing.Size(280, 25)
        Me.CPUDLabel.TabIndex = 15
        Me.CPUDLabel.Text = "CPU AI - Defense"
        Me.CPUDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CPUOLabel
        '
        Me.CPUOLabel.BackColor = System.Drawing.Color.Tan
        Me.CPUOLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPUOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPUOLabel.ForeColor = System.Drawing.Color.Navy
        Me.CPUOLabel.Location = New System.Drawing.Point(7, 330)
        Me.CPUOLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CPUOLabel.Name = "CPUOLabel"
        Me.CPUOLabel.Size = New System.Drawing.Size(280, 25)
        Me.CPUOLabel.TabIndex = 14
        Me.CPUOLabel.Text = "CPU AI - Offense"
        Me.CPUOLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PenaltiesLabel
        '
        Me.PenaltiesLabel.BackColor = System.Drawing.Color.Tan
        Me.PenaltiesLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PenaltiesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PenaltiesLabel.ForeColor = System.Drawing.Color.Navy
        Me.PenaltiesLabel.Location = New System.Drawing.Point(7, 302)
        Me.PenaltiesLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PenaltiesLabel.Name = "PenaltiesLabel"
        Me.PenaltiesLabel.Size = New System.Drawing.Size(280, 25)
        Me.PenaltiesLabel.TabIndex = 13
        Me.PenaltiesLabel.Text = "Penalties / Injuries"
        Me.PenaltiesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ThanksLabel
        '
        Me.ThanksLabel.BackColor = System.Drawing.Color.Tan
        Me.ThanksLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThanksLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThanksLabel.ForeColor = System.Drawing.Color.Navy
        Me.ThanksLabel.Location = New System.Drawing.Point(7, 641)
        Me.ThanksLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ThanksLabel.Name = "ThanksLabel"
        Me.ThanksLabel.Size = New System.Drawing.Size(280, 25)
        Me.ThanksLabel.TabIndex = 26
        Me.ThanksLabel.Text = "Special Thanks"
        Me.ThanksLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SavingLabel
        '
        Me.SavingLabel.BackColor = System.Drawing.Color.Tan
        Me.SavingLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavingLabel.ForeColor = System.Drawing.Color.Navy
        Me.SavingLabel.Location = New System.Drawing.Point(7, 415)
        Me.SavingLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SavingLabel.Name = "SavingLabel"
        Me.SavingLabel.Size = New System.Drawing.Size(280, 25)
        Me.SavingLabel.TabIndex = 23
        Me.SavingLabel.Text = "Saving Game Stats"
        Me.SavingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeveloperLabel
        '
        Me.DeveloperLabel.BackColor = System.Drawing.Color.Tan
        Me.DeveloperLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeveloperLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeveloperLabel.ForeColor = System.Drawing.Color.Navy
        Me.DeveloperLabel.Location = New System.Drawing.Point(7, 556)
        Me.DeveloperLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DeveloperLabel.Name = "DeveloperLabel"
        Me.DeveloperLabel.Size = New System.Drawing.Size(280, 25)
        Me.DeveloperLabel.TabIndex = 22
        Me.DeveloperLabel.Text = "Player Developer"
        Me.DeveloperLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TraderLabel
        '
        Me.TraderLabel.BackColor = System.Drawing.Color.Tan
        Me.TraderLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TraderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraderLabel.ForeColor = System.Drawing.Color.Navy
        Me.TraderLabel.Location = New System.Drawing.Point(7, 528)
        Me.TraderLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TraderLabel.Name = "TraderLabel"
        Me.TraderLabel.Size = New System.Drawing.Size(280, 25)
        Me.TraderLabel.TabIndex = 21
        Me.TraderLabel.Text = "Player Trader"
        Me.TraderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MissingLabel
        '
        Me.MissingLabel.BackColor = System.Drawing.Color.Tan
        Me.MissingLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MissingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MissingLabel.ForeColor = System.Drawing.Color.Navy
        Me.MissingLabel.Location = New System.Drawing.Point(7, 585)
        Me.MissingLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MissingLabel.Name = "MissingLabel"
        Me.MissingLabel.Size = New System.Drawing.Size(280, 25)
        Me.MissingLabel.TabIndex = 27
        Me.MissingLabel.Text = "What's Missing?"
        Me.MissingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VersionLabel
        '
        Me.VersionLabel.BackColor = System.Drawing.Color.Tan
        Me.VersionLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.Navy
        Me.VersionLabel.Location = New System.Drawing.Point(7, 613)
        Me.VersionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(280, 25)
        Me.VersionLabel.TabIndex = 28
        Me.VersionLabel.Text = "Version History"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(1037, 650)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 20)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "v 1.16"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(763, 647)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(227, 28)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "DONATE!"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Readme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(1120, 690)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.MissingLabel)
        Me.Controls.Add(Me.ThanksLabel)
        Me.Controls.Add(Me.SavingLabel)
        Me.Controls.Add(Me.DeveloperLabel)
        Me.Controls.Add(Me.TraderLabel)
        Me.Controls.Add(Me.StadiumEditorLabel)
        Me.Controls.Add(Me.TeamEditorLabel)
        Me.Controls.Add(Me.CreatorLabel)
        Me.Controls.Add(Me.TeamSelectLabel)
        Me.Controls.Add(Me.CPUSTLabel)
        Me.Controls.Add(Me.CPUDLabel)
        Me.Controls.Add(Me.CPUOLabel)
        Me.Controls.Add(Me.PenaltiesLabel)
        Me.Controls.Add(Me.RatingsLabel)
        Me.Controls.Add(Me.DefensivePlaysLabel)
        Me.Controls.Add(Me.SpecialTeamsLabel)
        Me.Controls.Add(Me.OLinemenLabel)
        Me.Controls.Add(Me.OffensePassLabel)
        Me.Controls.Add(Me.OffenseRunLabel)
        Me.Controls.Add(Me.TimingLabel)
        Me.Controls.Add(Me.GeneralLabel)
        Me.Controls.Add(Me.MainAbout)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label50)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Readme"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELNORIX Football Readme"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label50 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents MainAbout As TextBox
    Friend WithEvents GeneralLabel As Label
    Friend WithEvents TimingLabel As Label
    Friend WithEvents OffensePassLabel As Label
    Friend WithEvents OffenseRunLabel As Label
    Friend WithEvents RatingsLabel As Label
    Friend WithEvents DefensivePlaysLabel As Label
    Friend WithEvents SpecialTeamsLabel As Label
    Friend WithEvents OLinemenLabel As Label
    Friend WithEvents StadiumEditorLabel As Label
    Friend WithEvents TeamEditorLabel As Label
    Friend WithEvents CreatorLabel As Label
    Friend WithEvents TeamSelectLabel As Label
    Friend WithEvents CPUSTLabel As Label
    Friend WithEvents CPUDLabel As Label
    Friend WithEvents CPUOLabel As Label
    Friend WithEvents PenaltiesLabel As Label
    Friend WithEvents ThanksLabel As Label
    Friend WithEvents SavingLabel As Label
    Friend WithEvents DeveloperLabel As Label
    Friend WithEvents TraderLabel As Label
    Friend WithEvents MissingLabel As Label
    Friend WithEvents VersionLabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button3 As Button
End Class
