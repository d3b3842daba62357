Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colour of a rating label for a rating of 70 to 100, in the bands the other rating tests
    ''' use: 70-74 Crimson, 75-79 DarkOrange, 80-84 DarkGoldenrod, 85-89 SeaGreen, 90-94
    ''' DarkGreen and 95-100 Purple.
    ''' </summary>
    Function RatingColor(ByVal rating As Integer) As Color
        Select Case rating
            Case Is < 75 : Return Color.Crimson
            Case Is < 80 : Return Color.DarkOrange
            Case Is < 85 : Return Color.DarkGoldenrod
            Case Is < 90 : Return Color.SeaGreen
            Case Is < 95 : Return Color.DarkGreen
            Case Else : Return Color.Purple
        End Select
    End Function

    ''' <summary>
    ''' Maps the completion rate QBratingCOM / QBratingATT to a pass rating of "70" to "100" in
    ''' QBratingRAT and its colour in TempLabel.BackColor. 55% or less rates 70 and each point
    ''' above adds 2, so 65% rates 90 and 70% or more rates 100. QBratingATT must not be zero.
    ''' </summary>
    Sub QBratingTest()
        Dim rating As Integer = CInt(70 + (QBratingCOM * 100 / QBratingATT - 55) * 2)
        rating = Math.Max(70, Math.Min(100, rating))
        QBratingRAT = CStr(rating)
        TempLabel.BackColor = RatingColor(rating)
    End Sub

    ''' <summary>
    ''' Grades a quarterback from touchdowns less interceptions per 100 attempts into QBratingAUD:
    ''' "A" (DarkGreen) for 3 or more, "B" (SeaGreen) for 1 up to 3, "C" (Crimson) below 1. No
    ''' attempts gives the default "B".
    ''' </summary>
    Sub QBaudTest()
        Dim margin As Decimal = 1
        If QBratingATT > 0 Then margin = (QBratingTD - QBratingINT) * 100 / QBratingATT
        If margin >= 3 Then
            QBratingAUD = "A"
            TempLabel.BackColor = Color.DarkGreen
        ElseIf margin >= 1 Then
            QBratingAUD = "B"
            TempLabel.BackColor = Color.SeaGreen
        Else
            QBratingAUD = "C"
            TempLabel.BackColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Rolls one quarterback's season into the shared create fields: attempts, completions,
    ''' touchdowns, interceptions, carries, rushing yards and experience. One in nine is a running
    ''' quarterback, shown by CheckBox4. Counts scale with SeasonLength, so it must hold a number.
    ''' </summary>
    Sub QBstatcreate()
        Dim games As Integer = CInt(SeasonLength.SelectedItem)
        createATT = Dice.Next(25, 39) * games
        createCOM = CInt(createATT * Dice.Next(55, 69) / 100)
        createTD = CInt(createATT * Dice.Next(25, 66) / 1000)
        createINT = CInt(createATT * Dice.Next(15, 36) / 1000)
        If Dice.Next(1, 10) = 4 Then
            CheckBox4.Checked = True : createCAR = games * Dice.Next(5, 12)
            createCARYDS = CInt(createCAR * Dice.Next(35, 61) / 10)
        Else
            CheckBox4.Checked = False : createCAR = games * Dice.Next(1, 5)
            createCARYDS = CInt(createCAR * Dice.Next(10, 41) / 10)
        End If
        ' One roll in five opens the full 0 to 10 range; otherwise 0 to 4.
        If Dice.Next(1, 11) > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)
    End Sub

    ''' <summary>
    ''' Rolls the return counts and yards into createKR/createKRYDS and createPR/createPRYDS.
    ''' A returner is picked one time in "chance"; everyone else gets zero returns.
    ''' </summary>
    Sub Returnstatcreate(ByVal chance As Integer, ByVal games As Integer)
        createKR = 0 : createKRYDS = 0 : createPR = 0 : createPRYDS = 0
        If Dice.Next(0, chance) = 0 Then
            createKR = games * Dice.Next(1, 4)
            createKRYDS = createKR * Dice.Next(18, 29)
        End If
        If Dice.Next(0, chance) = 0 Then
            createPR = games * Dice.Next(1, 3)
            createPRYDS = createPR * Dice.Next(5, 14)
        End If
    End Sub

    ''' <summary>
    ''' Rolls one running back. As OStats_Click reads them, createATT holds carries, createCOM
    ''' rushing yards and createTD fumbles. One back in nine catches no passes.
    ''' </summary>
    Sub RBstatcreate()
        Dim games As Integer = CInt(SeasonLength.SelectedItem)
        createATT = Dice.Next(3, 21) * games
        createCOM = CInt(createATT * Dice.Next(30, 51) / 10)
        createTD = Math.Max(0, Dice.Next(-8, 8))
        createSTYLE = Dice.Next(0, 4)
        If Dice.Next(1, 10) = 3 Then createREC = 0 Else createREC = Dice.Next(1, 6) * games
        createRECYDS = createREC * Dice.Next(5, 11)
        Returnstatcreate(20, games)
        If Dice.Next(1, 11) > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)
    End Sub

    ''' <summary>
    ''' Rolls one receiver. createATT and createCOM hold carries and rushing yards (one receiver in
    ''' ten runs the ball), createTD fumbles, createREC catches and createRECYDS receiving yards.
    ''' </summary>
    Sub WRstatcreate()
        Dim games As Integer = CInt(SeasonLength.SelectedItem)
        createATT = 0
        If Dice.Next(1, 11) = 7 Then createATT = Dice.Next(1, 3) * games
        createCOM = CInt(createATT * Dice.Next(30, 81) / 10)
        createTD = Math.Max(0, Dice.Next(-8, 4))
        createSTYLE = Dice.Next(0, 5)
        createREC = Dice.Next(1, 9) * games
        createRECYDS = createREC * Dice.Next(9, 17)
        Returnstatcreate(10, games)
        If Dice.Next(1, 11) > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)
    End Sub

    ''' <summary>
    ''' Run rating for a quarterback row, the same steps as RB1car_TextChanged: both boxes must
    ''' hold text and carries must not be zero, or the label shows 70 in Crimson.
    ''' </summary>
    Sub QBrunrating(ByVal car As TextBox, ByVal yds As TextBox, ByVal rating As Label)
        If car.Text <> "" And yds.Text <> "" AndAlso CInt(car.Text) <> 0 Then
            QBratingCAR = car.Text
            QBratingYDS = yds.Text
            QBrunratingTest()
            rating.Text = QBrunratingRAT
            rating.BackColor = TempLabel.BackColor
        Else
            rating.Text = "70"
            rating.BackColor = Color.Crimson
        End If
    End Sub

    Private Sub QB1car_TextChanged(sender As Object, e As EventArgs) Handles QB1car.TextChanged, QB1caryds.TextChanged
        QBrunrating(QB1car, QB1caryds, QB1runrating)
    End Sub

    Private Sub QB2car_TextChanged(sender As Object, e As EventArgs) Handles QB2car.TextChanged, QB2caryds.TextChanged
        QBrunrating(QB2car, QB2caryds, QB2runrating)
    End Sub

    Private Sub QB3car_TextChanged(sender As Object, e As EventArgs) Handles QB3car.TextChanged, QB3caryds.TextChanged
        QBrunrating(QB3car, QB3caryds, QB3runrating)
    End Sub

    Private Sub QB4car_TextChanged(sender As Object, e As EventArgs) Handles QB4car.TextChanged, QB4caryds.TextChanged
        QBrunrating(QB4car, QB4caryds, QB4runrating)
    End Sub

    ''' <summary>
    ''' Field goal rating from the share made. "floor" is the percentage that rates 70 and 100%
    ''' rates 100, with the steps in between spread evenly. No attempts shows 70 in Crimson.
    ''' </summary>
    Sub FGrating(ByVal made As TextBox, ByVal att As TextBox, ByVal rating As Label, ByVal floor As Integer)
        Dim r As Integer = 70
        If made.Text <> "" And att.Text <> "" AndAlso CInt(att.Text) <> 0 Then
            r = CInt(70 + (CInt(made.Text) * 100 / CInt(att.Text) - floor) * 30 / (100 - floor))
            r = Math.Max(70, Math.Min(100, r))
        End If
        rating.Text = CStr(r)
        rating.BackColor = RatingColor(r)
    End Sub

    ''' <summary>
    ''' Kicker field goal boxes: short (80% rates 70), mid (65%) and long (40%) ratings.
    ''' </summary>
    Private Sub K1FG_TextChanged(sender As Object, e As EventArgs) Handles K1shmade.TextChanged, K1shatt.TextChanged, K1midmade.TextChanged, K1midatt.TextChanged, K1lgmade.TextChanged, K1lgatt.TextChanged
        FGrating(K1shmade, K1shatt, K1shortrating, 80)
        FGrating(K1midmade, K1midatt, K1midrating, 65)
        FGrating(K1lgmade, K1lgatt, K1longrating, 40)
    End Sub

    Private Sub K2FG_TextChanged(sender As Object, e As EventArgs) Handles K2shmade.TextChanged, K2shatt.TextChanged, K2midmade.TextChanged, K2midatt.TextChanged, K2lgmade.TextChanged, K2lgatt.TextChanged
        FGrating(K2shmade, K2shatt, K2shortrating, 80)
        FGrating(K2midmade, K2midatt, K2midrating, 65)
        FGrating(K2lgmade, K2lgatt, K2longrating, 40)
    End Sub

    Private Sub K3FG_TextChanged(sender As Object, e As EventArgs) Handles K3shmade.TextChanged, K3shatt.TextChanged, K3midmade.TextChanged, K3midatt.TextChanged, K3lgmade.TextChanged, K3lgatt.TextChanged
        FGrating(K3shmade, K3shatt, K3shortrating, 80)
        FGrating(K3midmade, K3midatt, K3midrating, 65)
        FGrating(K3lgmade, K3lgatt, K3longrating, 40)
    End Sub

    Private Sub K4FG_TextChanged(sender As Object, e As EventArgs) Handles K4shmade.TextChanged, K4shatt.TextChanged, K4midmade.TextChanged, K4midatt.TextChanged, K4lgmade.TextChanged, K4lgatt.TextChanged
        FGrating(K4shmade, K4shatt, K4shortrating, 80)
        FGrating(K4midmade, K4midatt, K4midrating, 65)
        FGrating(K4lgmade, K4lgatt, K4longrating, 40)
    End Sub

    Private Sub K5FG_TextChanged(sender As Object, e As EventArgs) Handles K5shmade.TextChanged, K5shatt.TextChanged, K5midmade.TextChanged, K5midatt.TextChanged, K5lgmade.TextChanged, K5lgatt.TextChanged
        FGrating(K5shmade, K5shatt, K5shortrating, 80)
        FGrating(K5midmade, K5midatt, K5midrating, 65)
        FGrating(K5lgmade, K5lgatt, K5longrating, 40)
    End Sub

    ''' <summary>
    ''' Value of one colour box: empty counts as 0 and anything over 255 is written back as 255,
    ''' as in the third-colour boxes. Pasted text that is not a number, or a negative number, also
    ''' counts as 0.
    ''' </summary>
    Function ColorBox(ByVal box As TextBox) As Integer
        If box.Text = "" Then Return 0
        If Val(box.Text) > 255 Then box.Text = "255"
        Return CInt(Math.Max(0, Val(box.Text)))
    End Function

    Private Sub namebackR_TextChanged(sender As Object, e As EventArgs) Handles namebackR.TextChanged
        namebackactiver = ColorBox(namebackR)
        teamcolors.BackColor = Color.FromArgb(namebackactiver, namebackactiveg, namebackactiveb)
        nameSTARTERS.BackColor = teamcolors.BackColor
    End Sub

    Private Sub roadfore_TextChanged(sender As Object, e As EventArgs) Handles roadforer.TextChanged, roadforeg.TextChanged, roadforeb.TextChanged
        roadforeactiver = ColorBox(roadforer) : roadforeactiveg = ColorBox(roadforeg) : roadforeactiveb = ColorBox(roadforeb)
        roadplayer.ForeColor = Color.FromArgb(roadforeactiver, roadforeactiveg, roadforeactiveb)
        Cleardepth()
    End Sub

    Private Sub roadback_TextChanged(sender As Object, e As EventArgs) Handles roadbackr.TextChanged, roadbackg.TextChanged, roadbackb.TextChanged
        roadbackactiver = ColorBox(roadbackr) : roadbackactiveg = ColorBox(roadbackg) : roadbackactiveb = ColorBox(roadbackb)
        roadplayer.BackColor = Color.FromArgb(roadbackactiver, roadbackactiveg, roadbackactiveb)
        Cleardepth()
    End Sub

    Private Sub Homefore_TextChanged(sender As Object, e As EventArgs) Handles Homeforer.TextChanged, Homeforeg.TextChanged, Homeforeb.TextChanged
        homeforeactiver = ColorBox(Homeforer) : homeforeactiveg = ColorBox(Homeforeg) : homeforeactiveb = ColorBox(Homeforeb)
        homeplayer.ForeColor = Color.FromArgb(homeforeactiver, homeforeactiveg, homeforeactiveb)
        Cleardepth()
    End Sub

    Private Sub Homeback_TextChanged(sender As Object, e As EventArgs) Handles Homebackr.TextChanged, Homebackg.TextChanged, Homebackb.TextChanged
        homebackactiver = ColorBox(Homebackr) : homebackactiveg = ColorBox(Homebackg) : homebackactiveb = ColorBox(Homebackb)
        homeplayer.BackColor = Color.FromArgb(homebackactiver, homebackactiveg, homebackactiveb)
        Cleardepth()
    End Sub

    ''' <summary>
    ''' Uniform colour pickers: the chosen colour goes into the three boxes, whose TextChanged
    ''' handlers repaint the sample. Cancel leaves the boxes as they are.
    ''' </summary>
    Private Sub Roadiefore_Click(sender As Object, e As EventArgs) Handles Roadiefore.Click
        If ColorDialog3.ShowDialog() <> DialogResult.OK Then Exit Sub
        roadforer.Text = ColorDialog3.Color.R : roadforeg.Text = ColorDialog3.Color.G : roadforeb.Text = ColorDialog3.Color.B
    End Sub

    Private Sub Roadieback_Click(sender As Object, e As EventArgs) Handles Roadieback.Click
        If ColorDialog4.ShowDialog() <> DialogResult.OK Then Exit Sub
        roadbackr.Text = ColorDialog4.Color.R : roadbackg.Text = ColorDialog4.Color.G : roadbackb.Text = ColorDialog4.Color.B
    End Sub

    Private Sub Homiefore_Click(sender As Object, e As EventArgs) Handles Homiefore.Click
        If ColorDialog5.ShowDialog() <> DialogResult.OK Then Exit Sub
        Homeforer.Text = ColorDialog5.Color.R : Homeforeg.Text = ColorDialog5.Color.G : Homeforeb.Text = ColorDialog5.Color.B
    End Sub

    Private Sub Homieback_Click(sender As Object, e As EventArgs) Handles Homieback.Click
        If ColorDialog6.ShowDialog() <> DialogResult.OK Then Exit Sub
        Homebackr.Text = ColorDialog6.Color.R : Homebackg.Text = ColorDialog6.Color.G : Homebackb.Text = ColorDialog6.Color.B
    End Sub

    ''' <summary>
    ''' Copies the team name colours onto the home (dark) uniform.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Homeforer.Text = nameforeR.Text
        Homeforeg.Text = nameforeG.Text
        Homeforeb.Text = nameforeB.Text
        Homebackr.Text = namebackR.Text
        Homebackg.Text = namebackG.Text
        Homebackb.Text = namebackB.Text
    End Sub

    Private Sub Teamname_Click(sender As Object, e As EventArgs) Handles Teamname.Click
        Teamname.Text = ""
    End Sub

    Private Sub Teamabb_Click(sender As Object, e As EventArgs) Handles Teamabb.Click
        Teamabb.Text = ""
    End Sub

    ''' <summary>
    ''' Lets through backspace, space and the letters a to z and A to Z; everything else is
    ''' dropped, so a comma can never split the name field in the team file.
    ''' </summary>
    Private Sub Teamname_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Teamname.KeyPress
        If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> Keys.Space And (Asc(e.KeyChar) < 65 Or Asc(e.KeyChar) > 90) And (Asc(e.KeyChar) < 97 Or Asc(e.KeyChar) > 122) Then
            e.KeyChar = ChrW(0)
            e.Handled = True
        End If
    End Sub

    Private ReadOnly bannerSmall As New Font("Microsoft Sans Serif", 10)
    Private ReadOnly bannerLarge As New Font("Microsoft Sans Serif", 11, FontStyle.Bold)

    ''' <summary>
    ''' The name is copied to the banner and nameSTARTERS; long names get a smaller plain font.
    ''' </summary>
    Private Sub Teamname_TextChanged(sender As Object, e As EventArgs) Handles Teamname.TextChanged
        teamcolors.Text = Teamname.Text
        nameSTARTERS.Text = Teamname.Text
        If teamcolors.Text.Length > 23 Then
            teamcolors.Font = bannerSmall
        Else
            teamcolors.Font = bannerLarge
        End If
        TransferToDepth()
    End Sub

    ''' <summary>
    ''' Fills the preset stadium list and the name lists, as TeamEditor's load does.
    ''' </summary>
    Private Sub TeamCreator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillStadiums(presetplacelist)
        FillNames()
    End Sub

    ''' <summary>
    ''' CheckBox1 picks a preset stadium from presetplacelist; CheckBox2 lets the city, stadium,
    ''' roof and monthly weather be typed. Each clears the other.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            CheckBox2.Checked = False
            If youcanrun AndAlso presetplacelist.SelectedItem <> citynameload.Text Then presetplacelist_SelectedIndexChanged(Nothing, Nothing)
        Else
            CheckBox2.Checked = True
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        CheckBox1.Checked = Not CheckBox2.Checked
        editornote.Visible = CheckBox2.Checked
        windy.Enabled = CheckBox2.Checked
        presetplacelist.Visible = Not CheckBox2.Checked
        citynameload.Visible = CheckBox2.Checked
        Stadiumnameload.Visible = CheckBox2.Checked
        isadome.Enabled = CheckBox2.Checked
        isretractable.Enabled = CheckBox2.Checked
        For Each box As TextBox In {JANTedit, FEBTedit, MARTedit, APRTedit, MAYTedit, JUNTedit, JULTedit, AUGTedit, SEPTedit, OCTTedit, NOVTedit, DECTedit, JANRedit, FEBRedit, MARRedit, APRRedit, MAYRedit, JUNRedit, JULRedit, AUGRedit, SEPRedit, OCTRedit, NOVRedit, DECRedit}
            box.Visible = CheckBox2.Checked
        Next
    End Sub

    ''' <summary>
    ''' Shows the chosen built-in visitor helmet (facemask right). With Flipper at 0 the home
    ''' helmet is the same one mirrored, so the home list follows.
    ''' </summary>
    Private Sub VhelmetPL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VhelmetPL.SelectedIndexChanged
        If VhelmetPL.SelectedIndex < 0 Then Exit Sub
        PictureBox1.Image = My.Resources.ResourceManager.GetObject(VhelmetPL.SelectedItem.Replace(" ", ""))
        CreatorVfromfile = False
        vPreloadhelmet = True
        If Flipper.SelectedIndex = 0 Then HhelmetPL.SelectedIndex = VhelmetPL.SelectedIndex
    End Sub

    ''' <summary>
    ''' Shows the chosen built-in home helmet, the mirrored "R" image. With Flipper at 1 the
    ''' visitor helmet is the same one mirrored, so the visitor list follows.
    ''' </summary>
    Private Sub HhelmetPL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HhelmetPL.SelectedIndexChanged
        If HhelmetPL.SelectedIndex < 0 Then Exit Sub
        PictureBox2.Image = My.Resources.ResourceManager.GetObject(HhelmetPL.SelectedItem.Replace(" ", "") & "R")
        CreatorHfromfile = False
        hPreloadhelmet = True
        If Flipper.SelectedIndex = 1 Then VhelmetPL.SelectedIndex = HhelmetPL.SelectedIndex
    End Sub

    ''' <summary>
    ''' Loads a visitor helmet picture (facemask right) from a file.
    ''' </summary>
    Private Sub Vizhelmload_Click(sender As Object, e As EventArgs) Handles Vizhelmload.Click
        OpenFileDialog1.Filter = "All Image Types | *.bmp;*.jpg;*.jpeg;*.gif;*.png"
        OpenFileDialog1.Title = "Please Select a helmet - facemask right"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            vhelmetload = OpenFileDialog1.FileName
            PictureBox1.Image = System.Drawing.Image.FromFile(vhelmetload)
            CreatorVflip = False
            CreatorVfromfile = True
            vPreloadhelmet = False
            If Flipper.SelectedIndex = 0 Then Flipper_SelectedIndexChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Loads a home helmet picture (facemask left) from a file.
    ''' </summary>
    Private Sub HomHelmLoad_Click(sender As Object, e As EventArgs) Handles HomHelmLoad.Click
        OpenFileDialog2.Filter = "All Image Types | *.bmp;*.jpg;*.jpeg;*.gif;*.png"
        OpenFileDialog2.Title = "Please Select a helmet - facemask left"
        OpenFileDialog2.FileName = ""
        If OpenFileDialog2.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            hhelmetload = OpenFileDialog2.FileName
            PictureBox2.Image = System.Drawing.Image.FromFile(hhelmetload)
            CreatorHflip = False
            CreatorHfromfile = True
            hPreloadhelmet = False
            If Flipper.SelectedIndex = 1 Then Flipper_SelectedIndexChanged(Nothing, Nothing)
        End If
    End Sub

End Class
