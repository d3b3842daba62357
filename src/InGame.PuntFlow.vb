Partial Public Class InGame
    Inherits System.Windows.Forms.Form

#Region " Punts "

    ''' <summary>
    ''' Second step of a punt, after the punting unit comes out (PUNT_Click). The receiving side's
    ''' two punt returners (fields 421 and 422) are read, then a human punting side gets the punt
    ''' buttons and a CPU side picks a normal punt, a punt away from the returner or a fake.
    ''' </summary>
    Sub PrePunt2action()
        puntFakeRun.Text = "FAKE PUNT RUN"
        puntFakePass.Text = "FAKE PUNT PASS"
        puntORsafety = "punts"
        puntblockon = False
        puntawayfrom = False
        Dim raw() As String = If(vposssb.Visible, hraw, vraw)
        KR_1 = raw(421)
        KR_2 = raw(422)
        KR_1rating = Returnrating(raw, KR_1, 2)
        KR_2rating = Returnrating(raw, KR_2, 2)
        If vposssb.Visible = True And vocontrol = True Or hposssb.Visible = True And hocontrol = True Then
            pbp.Text = "Choose the punt..."
            pbp.Refresh()
            puntto.Visible = True
            puntaway.Visible = True
            puntFakeRun.Visible = True
            puntFakePass.Visible = True
            Timer3.Stop()
        Else
            ' A CPU punter fakes on a roll of 1 or 2 out of 100, on fourth and short with no
            ' earlier fake, in a game within a score. A dangerous returner (85 or more) is punted
            ' away from one time in two.
            Dim puntroll As Integer = Dice.Next(1, 101)
            Dim hasfaked As Boolean = If(vposssb.Visible, vhasfaked, hhasfaked)
            If puntroll < 3 And hasfaked = False And Down = 4 And Distance < 4 And Math.Abs(vscore - hscore) < 11 Then
                punt_fake = True
            ElseIf KR_1rating >= 85 And puntroll <= 50 Then
                punt_away = True
            Else
                punt_to = True
            End If
            Timer3.Interval = speeed
            Timer3.Start()
        End If
    End Sub

    ''' <summary>
    ''' The pr (or kr) rating of a returner: returner slots are 5 fields apart from 203, with the
    ''' kr rating at name+1 and the pr rating at name+2. Unknown names get 70.
    ''' </summary>
    Private Function Returnrating(raw() As String, name As String, offset As Integer) As Integer
        For n As Integer = 203 To 218 Step 5
            If raw(n) = name And IsNumeric(raw(n + offset)) Then Return CInt(raw(n + offset))
        Next
        Return 70
    End Function

    Private Sub Puntto_Click(sender As Object, e As EventArgs) Handles puntto.Click
        puntawayfrom = False
        Puntreturnchoice()
    End Sub

    Private Sub Puntaway_Click(sender As Object, e As EventArgs) Handles puntaway.Click
        puntawayfrom = True
        Puntreturnchoice()
    End Sub

    ''' <summary>
    ''' Hides the punt buttons, then lets the receiving side pick its returner and style: a human
    ''' side through the keyboard prompt (read in Form3_KeyPress, which calls Prepuntaction), a CPU
    ''' side at once through prepuntactionredux.
    ''' </summary>
    Private Sub Puntreturnchoice()
        puntto.Visible = False
        puntaway.Visible = False
        puntFakeRun.Visible = False
        puntFakePass.Visible = False
        kickTheFG.Visible = False
        If vposssb.Visible = True And hstcontrol = True Or hposssb.Visible = True And vstcontrol = True Then
            Dim side As String = If(vposssb.Visible, "h", "v")
            kbprompt.Text = "Use keyboard to select punt return"
            kbprompt.AppendText(Environment.NewLine)
            If KR_1 = "" Then
                promptstatus = side & "2pr"
                kbprompt.AppendText(Environment.NewLine & " 2 - Return (" & KR_2 & ")" & Environment.NewLine & " 4 - Block (" & KR_2 & ")" & Environment.NewLine & " 6 - Safe (" & KR_2 & ")")
            ElseIf KR_2 = "" Or KR_2 = KR_1 Then
                promptstatus = side & "1pr"
                kbprompt.AppendText(Environment.NewLine & " 1 - Return (" & KR_1 & ")" & Environment.NewLine & " 3 - Block (" & KR_1 & ")" & Environment.NewLine & " 5 - Safe (" & KR_1 & ")")
            Else
                promptstatus = side & "pr"
                kbprompt.AppendText(Environment.NewLine & " 1 - Return (" & KR_1 & ")" & Environment.NewLine & " 2 - Return (" & KR_2 & ")")
                kbprompt.AppendText(Environment.NewLine & " 3 - Block (" & KR_1 & ")" & Environment.NewLine & " 4 - Block (" & KR_2 & ")")
                kbprompt.AppendText(Environment.NewLine & " 5 - Safe (" & KR_1 & ")" & Environment.NewLine & " 6 - Safe (" & KR_2 & ")")
            End If
            kbprompt.Visible = True
            Timer3.Stop()
        Else
            ' The CPU plays safe against a possible fake on fourth and short, rushes one punt in
            ' ten, and returns the rest.
            safemode = False
            puntblockon = False
            If KR_1 <> "" Then
                kickreturner = KR_1
                puntreturnaverage = KR_1rating
            Else
                kickreturner = KR_2
                puntreturnaverage = KR_2rating
            End If
            If Down = 4 And Distance < 3 Then
                safemode = True
                PRstyle = "(punt safe)"
            ElseIf Dice.Next(1, 11) = 1 Then
                puntblockon = True
                PRstyle = "(punt block)"
            Else
                PRstyle = "(punt return)"
            End If
            Timer3.Interval = speeed
            prepuntactionredux = True
            Timer3.Start()
        End If
    End Sub

    ''' <summary>
    ''' The snap of a punt (or of a fake punt). The prompt is closed, and the next tick runs the
    ''' punt or the queued fake through prepuntpause.
    ''' </summary>
    Sub Prepuntaction()
        kbprompt.Visible = False
        promptstatus = "none"
        soundsnap()
        pbp.Text = "The snap to " & playerchooser.SelectedItem & "..."
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        prepuntpause = True
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' Rolls Puntblock for the punt just snapped: 1 blocks it and 2 or 3 draw a flag when the
    ''' return team is rushing (puntblockon). A rush gives 1 in 25 blocks; a normal return 1 in 150.
    ''' </summary>
    Sub Puntaction()
        If puntblockon = True Then
            Puntblock = Dice.Next(1, 26)
        Else
            Puntblock = Dice.Next(1, 151)
        End If
        Timer3.Interval = speeed
        puntpostsnap = True
    End Sub

    ''' <summary>
    ''' Credits puntlength to the punter's row of a punt table: yards, average and long.
    ''' </summary>
    Private Sub Creditpunt(grid As DataGridView)
        For r As Integer = 0 To grid.RowCount - 1
            If grid(0, r).Value = playerchooser.SelectedItem Then
                grid(2, r).Value = CInt(grid(2, r).Value) + puntlength
                If CInt(grid(1, r).Value) > 0 Then grid(3, r).Value = Strings.Left(Val((CInt(grid(2, r).Value) / CInt(grid(1, r).Value))), 4)
                If CInt(grid(4, r).Value) < puntlength Then grid(4, r).Value = puntlength
                Exit For
            End If
        Next
        grid.Refresh()
    End Sub

    ''' <summary>
    ''' Writes a kick play's line to Gamesummary, then the time and score line naming header. A
    ''' free kick has no down, so its line starts with "- & --".
    ''' </summary>
    Private Sub Kicklog(playtext As String, header As String)
        If puntORsafety = "sends the free kick" Then
            Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playtext)
        Else
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playtext)
        End If
        Gamesummary.AppendText(Environment.NewLine & ScoreHeader(header))
        Gamesummary.Refresh()
    End Sub

    ''' <summary>
    ''' Ends a kick play with the ball going to (or staying with) the home side when toHome is
    ''' True, else the visitors: log, first and ten at yardline, clock, and the possession check of
    ''' the side whose possession ended.
    ''' </summary>
    Private Sub Kickend(toHome As Boolean, playtext As String)
        Kicklog(playtext, If(toHome, hraw(0), vraw(0)))
        If toHome = True And hposssb.Visible = False Then
            BalltoHometeam()
        ElseIf toHome = False And vposssb.Visible = False Then
            BalltoVisteam()
        End If
        If yardline < 1 Then yardline = 1
        If yardline > 99 Then yardline = 99
        Yardlinetoballon()
        Resetfatigue()
        Down = 1
        downsb.Text = Down
        If toHome = True Then
            Home1stand10orG()
        Else
            Vis1stand10orG()
        End If
        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3
        End If
        Clock()
        If toHome = True Then
            Otcheckvposs()
        Else
            Otcheckhposs()
        End If
    End Sub

    ''' <summary>
    ''' Scores a touchdown on a kick or fake play for the side now shown in possession, logs it in
    ''' both summaries, spots the ball for the try and raises postTD.
    ''' </summary>
    Private Sub Kicktouchdown(playtext As String, scorer As String, yds As Integer, kind As String)
        xpallow = 1
        Soundscore()
        If vposssb.Visible = True Then
            vscore = vscore + 6
            Vtdsb()
            vscoresb.Text = vscore
        Else
            hscore = hscore + 6
            Htdsb()
            hscoresb.Text = hscore
        End If
        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playtext)
        Gamesummary.Refresh()
        If Summary.Text = "---------------------------------------------------------------------------" Then Else Summary.AppendText(Environment.NewLine & "----------")
        Timeforsum()
        If vposssb.Visible = True Then
            Summary.AppendText(Environment.NewLine & qtr & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & vraw(27).PadRight(4, " "c) & " " & (vscore & "-" & hscore).PadRight(7, " "c) & scorer & " " & yds & " yd " & kind)
            yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
        Else
            Summary.AppendText(Environment.NewLine & qtr & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & hraw(27).PadRight(4, " "c) & " " & (hscore & "-" & vscore).PadRight(7, " "c) & scorer & " " & yds & " yd " & kind)
            yardline = CInt(TeamSelect.PATBOX.SelectedItem)
        End If
        BallOn = CInt(TeamSelect.PATBOX.SelectedItem)
        ballOnsb.Text = "2"
        Timer3.Interval = speeed * 3
        Clock()
        postTD = True
    End Sub

    ''' <summary>
    ''' The punt was let go (letpuntgo): it lands at yardline and takes the bounce rolled in
    ''' Puntcalc, which PuntrollFINAL applies on the next tick.
    ''' </summary>
    Sub Punthitsat()
        Yardlinetoballon()
        If bounce < 0 Then
            pbp.Text = "It hits at the " & BallOn & " and kicks back toward the line..."
        Else
            pbp.Text = "It hits at the " & BallOn & " and takes a bounce..."
        End If
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        puntrollend = True
    End Sub

    ''' <summary>
    ''' Ends a punt the returner let go: the bounce is added, a ball past the goal is a touchback
    ''' at the 20, and the receiving side takes over.
    ''' </summary>
    Sub PuntrollFINAL()
        If vposssb.Visible = True Then
            yardline = yardline + bounce
        Else
            yardline = yardline - bounce
        End If
        puntlength = puntlength + bounce
        Dim endtext As String
        If yardline >= 100 Or yardline <= 0 Then
            soundballhitswhistle()
            pbp.Text = "...and it rolls into the end zone for a touchback."
            yardline = If(vposssb.Visible, 80, 20)
            endtext = " yards for a touchback "
        Else
            soundwhistle()
            Yardlinetoballon()
            pbp.Text = "...and it's downed at the " & BallOn & "-yard line. A " & puntlength & "-yard punt from " & playerchooser.SelectedItem & "."
            endtext = " yards, downed "
        End If
        pbp.Refresh()
        Creditpunt(If(vposssb.Visible, vPuntdata, hpuntdata))
        Kickend(vposssb.Visible, playerchooser.SelectedItem & " punts " & puntlength & endtext & PRstyle)
    End Sub

    ''' <summary>
    ''' The punt is blocked. One time in three the kicking side falls on the ball behind the line
    ''' and the ball goes over on downs; otherwise the return team scoops it up.
    ''' </summary>
    Sub Punt_blockSTARTaction()
        Timer3.Interval = speeed * 2
        If Dice.Next(1, 4) = 1 Then
            If vposssb.Visible = True Then
                yardline = yardline - 7
            Else
                yardline = yardline + 7
            End If
            pbp.Text = "The ball bounces back toward the goal line... and " & playerchooser.SelectedItem & " falls on it! The " & If(vposssb.Visible, hraw(0), vraw(0)) & " take over."
            pbp.Refresh()
            Kickend(vposssb.Visible, playerchooser.SelectedItem & " punt blocked, recovered by the kicking team")
        Else
            pbp.Text = "The ball is loose behind the line!"
            pbp.Refresh()
            puntORFG = " punt "
            blockedpuntreturn = True
        End If
    End Sub

    ''' <summary>
    ''' A blocked punt or field goal (puntORFG) is scooped up by the defense 7 yards behind the
    ''' line. The defense takes the ball and punthelper holds the yards of its return.
    ''' </summary>
    Sub BlockedpuntretACTION()
        If vposssb.Visible Then
            yardline = yardline - 7
            If yardline < 1 Then yardline = 1
            BalltoHometeam()
        Else
            yardline = yardline + 7
            If yardline > 99 Then yardline = 99
            BalltoVisteam()
        End If
        fumbleretainer = ""
        specialfumblename()
        blockedfgreturner = fumbleretainer
        punthelper = Dice.Next(0, 15)
        If Dice.Next(1, 7) = 1 Then punthelper = Dice.Next(15, 100)
        Soundreaction()
        pbp.Text = blockedfgreturner & " scoops up the loose ball!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        puntblockret2 = True
    End Sub

    ''' <summary>
    ''' Sets the tiers of the blocked kick return: past 20 yards and past 40 (or all the way)
    ''' each add a beat before PuntblockroadEND.
    ''' </summary>
    Sub Puntblockret2ACTION()
        Dim togo As Integer = If(vposssb.Visible, 100 - yardline, yardline)
        If punthelper >= togo Then punthelper = togo
        soundrunning()
        pbp.Text = blockedfgreturner & " has blockers in front of him..."
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        PBtier1 = True
        PBtier2 = punthelper > 20
        PBtier3 = punthelper > 40 Or punthelper = togo
    End Sub

    ''' <summary>
    ''' Ends the blocked kick return: a touchdown when it reaches the goal, otherwise the returning
    ''' side's first down at the end of the run.
    ''' </summary>
    Sub PuntblockroadEND()
        PBtier1 = False
        PBtier2 = False
        PBtier3 = False
        PBtier4 = False
        Dim kicker As String = If(puntORFG = " field goal ", CStr(FGchooser.SelectedItem), CStr(playerchooser.SelectedItem))
        Dim togo As Integer = If(vposssb.Visible, 100 - yardline, yardline)
        If punthelper >= togo Then
            pbp.Text = blockedfgreturner & " takes it all the way for the TOUCHDOWN!"
            pbp.Refresh()
            Kicktouchdown(kicker & puntORFG & "blocked, returned " & punthelper & " yards for a touchdown by " & blockedfgreturner, blockedfgreturner, punthelper, "Blocked" & puntORFG.TrimEnd() & " Return")
        Else
            If vposssb.Visible = True Then
                yardline = yardline + punthelper
            Else
                yardline = yardline - punthelper
            End If
            Yardlinetoballon()
            soundtackle()
            pbp.Text = blockedfgreturner & " is brought down at the " & BallOn & " after a " & punthelper & "-yard return."
            pbp.Refresh()
            Kickend(hposssb.Visible, kicker & puntORFG & "blocked, returned " & punthelper & " yards by " & blockedfgreturner)
        End If
    End Sub

#End Region

#Region " Punt penalties and punter injury "

    ''' <summary>
    ''' Yards of a penalty on the defense toward the goal of the side with the ball, at most half
    ''' the distance to the goal. The defense is charged and the log gets the penalty line.
    ''' </summary>
    Private Function Kickpenalty(yds As Integer, name As String) As Integer
        Dim togo As Integer = If(vposssb.Visible, 100 - yardline, yardline)
        If yds > togo \ 2 Then yds = togo \ 2
        If vposssb.Visible = True Then
            hpens = hpens + 1
            hpenyds += yds
            yardline = yardline + yds
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & hraw(27) & " " & name)
        Else
            vpens = vpens + 1
            vpenyds += yds
            yardline = yardline - yds
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & vraw(27) & " " & name)
        End If
        Gamesummary.Refresh()
        Distance = Distance - yds
        Yardlinetoballon()
        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3
        End If
        Return yds
    End Function

    ''' <summary>
    ''' Running into the kicker: 5 yards, which is a first down with under 6 to go. One time in
    ''' eight the punter stays down.
    ''' </summary>
    Sub runningintokickerExecute()
        Kickpenalty(5, "Running into the kicker")
        pbp.Text = "Running into the kicker. 5 yards."
        pbp.Refresh()
        If Dice.Next(1, 9) = 1 And If(vposssb.Visible, vNoinjury, hNoinjury) <> 1 Then
            punterishurt = True
        ElseIf Distance <= 0 Then
            postpen1STDOWN = True
        Else
            Distancesb.Text = Distance
            nextPlayQBpicker = True
        End If
    End Sub

    ''' <summary>
    ''' Roughing the kicker: 15 yards and an automatic first down. One time in four the punter is
    ''' hurt on the hit.
    ''' </summary>
    Sub roughingthekickerExecute()
        Dim yds As Integer = Kickpenalty(15, "Roughing the kicker")
        pbp.Text = "Roughing the kicker. That's " & yds & " yards and an automatic first down."
        pbp.Refresh()
        If Dice.Next(1, 5) = 1 And If(vposssb.Visible, vNoinjury, hNoinjury) <> 1 Then
            punterisPENhurt = True
        Else
            postpen1STDOWN = True
        End If
    End Sub

    ''' <summary>
    ''' The punter (playerchooser) is hurt after running into the kicker: the same handling as
    ''' kickerhurtExecute, then the series goes on from the penalty.
    ''' </summary>
    Sub punterhurtExecute()
        Dim kicker As Object = FGchooser.SelectedItem
        If FGchooser.Items.Contains(playerchooser.SelectedItem) = False Then FGchooser.Items.Add(playerchooser.SelectedItem)
        FGchooser.SelectedItem = playerchooser.SelectedItem
        kickerhurtExecute()
        If kicker IsNot Nothing And CStr(kicker) <> hurtName Then FGchooser.SelectedItem = kicker
        If Distance <= 0 Then
            postpen1STDOWN = True
        Else
            Distancesb.Text = Distance
            nextPlayQBpicker = True
        End If
    End Sub

    ''' <summary>
    ''' The punter is hurt on the roughing hit: he is taken off, and the penalty's first down
    ''' follows.
    ''' </summary>
    Sub punterPENhurtExecute()
        Distance = 0
        punterhurtExecute()
    End Sub

#End Region

#Region " Free kick after a safety "

    Private Sub SafetyPunter_Click(sender As Object, e As EventArgs) Handles safetyPunter.Click
        safetyPunter.Visible = False
        Timer3.Interval = speeed
        safetypuntAWAY = True
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' The free kick after a safety is in the air: its length comes from Puntcalc, the returner is
    ''' the receiving side's first kick returner (field 419). A kick past the goal is a touchback;
    ''' otherwise a fair catch, a muff or a fielded return follows.
    ''' </summary>
    Sub ActionsafetypuntMID()
        puntblockon = False
        puntawayfrom = False
        puntORsafety = "sends the free kick"
        Puntcalc()
        Dim raw() As String = If(vposssb.Visible, hraw, vraw)
        If raw(419).Length > 1 Then kickreturner = raw(419) Else kickreturner = raw(420)
        puntreturnaverage = Returnrating(raw, kickreturner, 1)
        If vposssb.Visible = True Then
            yardline = yardline + puntlength
        Else
            yardline = yardline - puntlength
        End If
        Timer3.Interval = speeed * 2
        If yardline >= 100 Or yardline <= 0 Then
            pbp.Text = "...and it's into the end zone for a touchback."
            soundballhitswhistle()
            pbp.Refresh()
            yardline = If(vposssb.Visible, 80, 20)
            Kickend(vposssb.Visible, playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards for a touchback")
        ElseIf decidefaircatch = 1 Then
            pbp.Text = kickreturner & " calls for the fair catch..."
            pbp.Refresh()
            safetypuntfaircatchEND = True
        ElseIf Dice.Next(1, 41) = 1 Then
            Yardlinetoballon()
            pbp.Text = kickreturner & " is under it at the " & BallOn & "..."
            soundcatch()
            safetypuntMUFF = True
        Else
            Yardlinetoballon()
            pbp.Text = kickreturner & " will field it at the " & BallOn & "-yard line..."
            soundcatch()
            If vposssb.Visible = True Then
                Creditreturn(hKRdata)
                BalltoHometeam()
            Else
                Creditreturn(vKRData)
                BalltoVisteam()
            End If
            safetypuntreturnshowtime = True
        End If
        pbp.Refresh()
    End Sub

    ''' <summary>
    ''' Counts one return for kickreturner in a two-row return table.
    ''' </summary>
    Private Sub Creditreturn(grid As DataGridView)
        If grid(0, 0).Value = kickreturner Then
            grid(1, 0).Value = CInt(grid(1, 0).Value) + 1
        ElseIf grid(0, 1).Value = kickreturner Then
            grid(1, 1).Value = CInt(grid(1, 1).Value) + 1
        Else
            Dim r As Integer = If(IsNumeric(grid(1, 0).Value), 1, 0)
            grid(0, r).Value = kickreturner
            grid(1, r).Value = 1
            grid(2, r).Value = 0
            grid(3, r).Value = 0
            grid(4, r).Value = 0
        End If
        grid.Refresh()
    End Sub

    ''' <summary>
    ''' Ends a fair catch of a punt or free kick: the kicking side is still shown in possession, and
    ''' the receiving side takes over at the catch.
    ''' </summary>
    Sub SafetypuntfaircatchENDaction()
        soundwhistle()
        Yardlinetoballon()
        pbp.Text = "Fair catch at the " & BallOn & "-yard line. First down, " & If(vposssb.Visible, hraw(465), vraw(465)) & "."
        pbp.Refresh()
        Kickend(vposssb.Visible, playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards, fair catch by " & kickreturner)
    End Sub

    ''' <summary>
    ''' The returner (shown in possession since the catch) was hurt on the return; yardline is at
    ''' the end of the return. He is taken off and his side has first down there.
    ''' </summary>
    Sub ActionsafetypuntINJ()
        hurtName = kickreturner
        hurtTeam = If(vposssb.Visible, vraw(27), hraw(27))
        PostInjury()
        If severity = "low" Then
            pbp.Text = "He's helped off the field. They'll look at " & hurtName & " on the sideline."
        ElseIf severity = "mid" Then
            pbp.Text = "He's helped off the field. " & hurtName & " is done for the day. [Check stats for details]"
        Else
            pbp.Text = "They'll have to bring the cart out for " & hurtName & ". He's done for the day and will be out for some time. [Check stats for details]"
        End If
        pbp.Refresh()
        injuredNOSTATS = False
        Kickend(hposssb.Visible, playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards, INJURY - " & hurtName)
    End Sub

    ''' <summary>
    ''' The returner fumbled and the kicking side recovered. The returning side is still shown in
    ''' possession.
    ''' </summary>
    Sub Safetypuntlostaction()
        If vposssb.Visible = True Then
            BalltoHometeam()
            vturn = vturn + 1
        Else
            BalltoVisteam()
            hturn = hturn + 1
        End If
        fumbleretainer = ""
        specialfumblename()
        soundwhistle()
        pbp.Text = "The " & If(vposssb.Visible, vraw(0), hraw(0)) & " recover the fumble! " & fumbleretainer & " has it!"
        pbp.Refresh()
        Kickend(hposssb.Visible, playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards, fumble lost - " & fumbleretainer & " recovers")
    End Sub

    ''' <summary>
    ''' The returner fumbled but his side kept the ball.
    ''' </summary>
    Sub Safetypuntretainedaction()
        specialfumblekept()
        soundwhistle()
        pbp.Text = "The " & If(vposssb.Visible, vraw(0), hraw(0)) & " recover the fumble. " & fumbleretainer & " fell on it."
        pbp.Refresh()
        Kickend(hposssb.Visible, playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards, fumble retained by " & fumbleretainer)
    End Sub

#End Region

End Class
