Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ' Coin toss, kickoffs, kick returns and the free kick after a safety. The chain runs through
    ' Actionroll: each step below shows its text, sets Timer3 and raises the flag of the next step.
    ' While a kick is returned, the returning side holds the ball (vposssb or hposssb), so yardline
    ' moves up for a visitor return and down for a home return. gotovkickoff or gotohkickoff is 1
    ' for the side kicking off, and squib is 0 for a deep kick, 1 for a squib and 2 for an onside
    ' kick. kickoffdistance is counted from the 35, as the summary lines below expect.

    Private Sub Heads_Click(sender As Object, e As EventArgs) Handles Heads.Click
        CallTheToss("heads")
        pregameCalledHeads = True
    End Sub

    Private Sub Tails_Click(sender As Object, e As EventArgs) Handles Tails.Click
        CallTheToss("tails")
        pregameCalledTails = True
    End Sub

    ''' <summary>
    ''' The visitors call the toss; ActionHeads or ActionTails flips the coin on the next tick.
    ''' </summary>
    Sub CallTheToss(ByVal coinside As String)
        Heads.Visible = False
        Tails.Visible = False
        startgame.Visible = False
        soundcoinflip()
        pbp.Text = "The " & vraw(0) & " have called " & coinside & "..."
        pbp.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        freetoadvance = True
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' START GAME lets the computer-run visitors call the toss, the same way as in overtime.
    ''' RESUME GAME restarts a game paused by the stats or options panel.
    ''' </summary>
    Private Sub Startgame_Click(sender As Object, e As EventArgs) Handles startgame.Click
        startgame.Visible = False
        statpanel.Visible = False
        If startgame.Text = "START GAME" Then calltheOTtoss = True
        freetoadvance = True
        Timer3.Start()
    End Sub

    Private Sub ReturnBtn_Click(sender As Object, e As EventArgs) Handles ReturnBtn.Click
        statpanel.Visible = False
    End Sub

    Sub Vkickoff()
        gotovkickoff = 1
        gotohkickoff = 0
        BalltoVisteam()
        yardline = 35
        PrepareKickoff(vraw, hraw, New Boolean() {vK1injured, vK2injured, vK3injured, vK4injured, vK5injured})
        vprekickoff1 = True
    End Sub

    Sub Hkickoff()
        gotohkickoff = 1
        gotovkickoff = 0
        BalltoHometeam()
        yardline = 65
        PrepareKickoff(hraw, vraw, New Boolean() {hK1injured, hK2injured, hK3injured, hK4injured, hK5injured})
        hprekickoff1 = True
    End Sub

    ''' <summary>
    ''' Lines up a kickoff: the kicker (the depth chart's kickoff man, entry 418, when healthy) goes
    ''' into playerchooser and the returner (entry 419, sometimes 420) into kickreturner.
    ''' </summary>
    Sub PrepareKickoff(kickraw() As String, retraw() As String, hurt() As Boolean)
        Yardlinetoballon()
        Down = 1
        downsb.Text = Down
        Distance = 10
        Distancesb.Text = Distance
        playerchooser.Items.Clear()
        For xa As Integer = 0 To 4
            If Not hurt(xa) And Len(kickraw(223 + 9 * xa)) > 1 Then playerchooser.Items.Add(kickraw(223 + 9 * xa))
        Next
        If playerchooser.Items.Contains(kickraw(418)) Then
            playerchooser.SelectedItem = kickraw(418)
        ElseIf playerchooser.Items.Count > 0 Then
            playerchooser.SelectedIndex = 0
        End If
        kickreturner = retraw(419)
        If Len(retraw(420)) > 1 And (Dice.Next(1, 4) = 1 Or Len(retraw(419)) < 2) Then kickreturner = retraw(420)
        KRslot(retraw)
        pbp.Text = "The " & kickraw(0) & " line up to kick off. " & playerchooser.SelectedItem & " will kick to " & kickreturner & "..."
        pbp.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
    End Sub

    Private Sub Normalkick_Click(sender As Object, e As EventArgs) Handles Normalkick.Click
        squib = 0
        kickoffdistance = Dice.Next(50, 71)
        KickAway("boots it deep downfield...")
    End Sub

    Private Sub Squibkick_Click(sender As Object, e As EventArgs) Handles Squibkick.Click
        squib = 1
        kickoffdistance = Dice.Next(35, 51)
        KickAway("squibs it along the ground...")
    End Sub

    Private Sub Onsideskick_Click(sender As Object, e As EventArgs) Handles Onsideskick.Click
        squib = 2
        kickoffdistance = Dice.Next(10, 16)
        KickAway("tries the ONSIDE kick!")
    End Sub

    ''' <summary>
    ''' Shared end of the three kick choices: hides the buttons, counts the kickoff for the kicker
    ''' and raises the next step (the ball in the air, or the onside scramble).
    ''' </summary>
    Sub KickAway(ByVal kicktext As String)
        Normalkick.Visible = False
        Squibkick.Visible = False
        Onsideskick.Visible = False
        vunit.Visible = False
        hunit.Visible = False
        KickerCount(If(gotovkickoff = 1, "v", "h"), "KO")
        If squib = 2 Then soundonsides() Else soundkickoff()
        pbp.Text = playerchooser.SelectedItem & " " & kicktext
        pbp.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        If squib = 2 Then
            onsidesresult = True
        ElseIf gotovkickoff = 1 Then
            VkicksoffPT2 = True
        Else
            HkicksoffPT2 = True
        End If
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' The visitors' kick comes down. yardline is where it is fielded; 100 or more is the end zone,
    ''' where the returner may take a knee.
    ''' </summary>
    Sub VactionKicksoff2()
        BalltoHometeam()
        yardline = 35 + kickoffdistance
        KickFielded("h", yardline - 100)
        If yardline >= 100 And (yardline >= 105 Or Dice.Next(1, 3) = 1) Then VkicksOffKnee = True Else VkicksOffreturn1 = True
    End Sub

    Sub HactionKicksoff2()
        BalltoVisteam()
        yardline = 65 - kickoffdistance
        KickFielded("v", -yardline)
        If yardline <= 0 And (yardline <= -5 Or Dice.Next(1, 3) = 1) Then HkicksOffKnee = True Else HkicksOffreturn1 = True
    End Sub

    Sub KickFielded(ByVal side As String, ByVal deep As Integer)
        KRcount(side, "krn", 1)
        If deep >= 0 Then
            pbp.Text = kickreturner & " fields it " & deep & " yards deep in the end zone..."
        Else
            If yardline > 100 Then yardline = 100
            If yardline < 0 Then yardline = 0
            pbp.Text = kickreturner & " fields it at " & KickSpot() & "..."
        End If
        pbp.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
    End Sub

    ''' <summary>
    ''' Mirror of VactionKicksoffknee: a touchback on a home kickoff gives the visitors the ball at
    ''' their 20.
    ''' </summary>
    Sub HactionKicksoffknee() 'KICKOFF kneel
        KickerCount("h", "TB")
        pbp.Text = "He'll take a knee."
        soundwhistle()
        pbp.Refresh()
        KRcount("v", "krn", -1)
        Gamesummary.AppendText(Environment.NewLine & "- & -- @ " & hraw(27) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " kickoff " & (100 - KOspot()) & " yards to " & kickreturner & " for touchback")
        Gamesummary.AppendText(Environment.NewLine & ScoreHeader(vraw(0)))
        Gamesummary.Refresh()
        Down = 1
        downsb.Text = Down
        Distance = 10
        Distancesb.Text = Distance
        BalltoVisteam()
        ballonvsb.Visible = True
        ballonhsb.Visible = False
        yardline = 20
        BallOn = yardline
        ballOnsb.Text = BallOn
        halfover = 0
        If hposssb.Visible And hocontrol = False And vdcontrol = False Or vposssb.Visible And vocontrol = False And hdcontrol = False Then
            Timer3.Interval = speeed * 2
            dramaticpause = True
        End If
        nextdisplay = False
        nextPlayQBpicker = True
    End Sub

    ''' <summary>
    ''' The home returner brings the visitors' kick out. The return is rolled from his kick return
    ''' rating (70 to 100), with a rare break-away; Tier2KR then ends it or builds a big return.
    ''' </summary>
    Sub VactionKicksoffreturn1()
        pbp.Text = kickreturner & " brings it out..."
        KickReturnRoll()
        yardline = yardline - kickreturn
        Yardlinetoballon()
    End Sub

    Sub HactionKicksoffreturn1()
        pbp.Text = kickreturner & " brings it out..."
        KickReturnRoll()
        yardline = yardline + kickreturn
        Yardlinetoballon()
    End Sub

    Sub KickReturnRoll()
        Dim room As Integer = If(hposssb.Visible, yardline, 100 - yardline)
        kickreturn = Dice.Next(12, 29) + (kickreturnrating - 70) \ 5 + Dice.Next(1, 7) - Dice.Next(1, 7)
        If squib = 1 Then kickreturn = kickreturn \ 2
        If Dice.Next(1, 101) <= 3 + (kickreturnrating - 70) \ 10 Then kickreturn = kickreturn + Dice.Next(20, 101)
        If kickreturn > room Then kickreturn = room
        soundrunning()
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        Tier2KR = True
    End Sub

    ''' <summary>
    ''' Ends a kickoff return at yardline and rolls its outcome the way ActionSPKRtackle does for
    ''' free kicks: 1 the returner is hurt, 2 a holding flag on the return team, 3 to 5 a fumble lost,
    ''' 6 to 8 a fumble kept, anything else a plain tackle.
    ''' </summary>
    Public Sub ActionKRtackle()
        Dim vkick As Boolean = hposssb.Visible
        If TeamSelect.InjuryBOX.Text = "OFF" Then
            hNoinjury = 1
            vNoinjury = 1
        End If
        If vkick Then
            checkpen = Dice.Next(1, 101) + hNoinjury
            If checkpen > Val(hraw(464)) Then Else checkpen = 2
        Else
            checkpen = Dice.Next(1, 101) + vNoinjury
            If checkpen > Val(vraw(464)) Then Else checkpen = 2
        End If
        If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
        If (weathernumber > 5 Or weathernumber < -5) And checkpen = 9 Then checkpen = Dice.Next(3, 9)
        Select Case checkpen
            Case 1
                soundtackle()
                specialTeamsTackle()
                pbp.Text = kickreturner & " is brought down at " & KickSpot() & " after a " & kickreturn & "-yard return..."
                ' The injury flag is named for the hurt returner's side, whose table it fills.
                If vkick Then HactionKicksoffinjury1 = True Else VactionKicksoffinjury1 = True
                If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
            Case 2
                soundtackle()
                pbp.Text = kickreturner & " is brought down at " & KickSpot() & "... but hang on, there are flags on the field."
                If vkick Then VkicksoffHolding1 = True Else HkicksoffHolding1 = True
                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
            Case 3 To 8
                soundfumble()
                pbp.Text = kickreturner & " is hit at " & KickSpot() & ", and the ball comes OUT!  FUMBLE!  Who has it???"
                If checkpen < 6 Then
                    If vkick Then VkicksoffFUMlost = True Else HkicksoffFUMlost = True
                Else
                    If vkick Then VkicksoffFUMnotlost = True Else HkicksoffFUMnotlost = True
                End If
                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
            Case Else
                soundtackle()
                specialTeamsTackle()
                pbp.Text = kickreturner & " is brought down at " & KickSpot() & " after a " & kickreturn & "-yard return."
                Gamesummary.AppendText(Environment.NewLine & KickLine())
                Gamesummary.AppendText(Environment.NewLine & ScoreHeader(If(vkick, hraw(0), vraw(0))))
                Gamesummary.Refresh()
                If vkick Then VkicksOffresolution = True Else HkicksOffresolution = True
                If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        End Select
        pbp.Refresh()
    End Sub

    ''' <summary>
    ''' The visiting returner was hurt on a home kickoff (the injury branch of Actionroll has
    ''' already put the return in vKRData). The injury is posted and the home kickoff resolves.
    ''' </summary>
    Sub VactionKicksoffINJ2()
        KickInjury("v")
        HkicksOffresolution = True
    End Sub

    Sub HactionKicksoffINJ2()
        KickInjury("h")
        VkicksOffresolution = True
    End Sub

    Sub KickInjury(ByVal side As String)
        hurtTeam = If(side = "v", vraw(27), hraw(27))
        hurtName = kickreturner
        PostInjuryNews()
        KRcount(side, "kry", kickreturn)
        Gamesummary.AppendText(Environment.NewLine & KickLine() & " (" & kickreturner & " injured)")
        Gamesummary.AppendText(Environment.NewLine & ScoreHeader(If(side = "v", vraw(0), hraw(0))))
        Gamesummary.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
    End Sub

    ''' <summary>
    ''' The home side keeps the visitors' kickoff at yardline: the return goes into the stats
    ''' (unless an injury already put it there) and the home side starts a series.
    ''' </summary>
    Sub VactionKicksoffResolution()
        If injuredNOSTATS = False Then
            KRgridAdd(hKRdata, kickreturn, 0)
            KRcount("h", "kry", kickreturn)
        End If
        KickSeries(hraw(0), yardline <= 10)
    End Sub

    Sub HactionKicksoffResolution()
        If injuredNOSTATS = False Then
            KRgridAdd(vKRData, kickreturn, 0)
            KRcount("v", "kry", kickreturn)
        End If
        KickSeries(vraw(0), yardline >= 90)
    End Sub

    ''' <summary>
    ''' First and ten (or goal) for the side now holding the ball, then the clock and the end of
    ''' half check carry the game on.
    ''' </summary>
    Sub KickSeries(ByVal team As String, ByVal goaltogo As Boolean, Optional ByVal endcheck As Boolean = True)
        injuredNOSTATS = False
        Down = 1
        downsb.Text = Down
        If goaltogo Then
            pbp.Text = "1st and Goal for the " & team & "!"
            Distance = -1
            Distancesb.Text = "G"
        Else
            pbp.Text = "1st and 10 for the " & team & "!"
            Distance = 10
            Distancesb.Text = Distance
        End If
        pbp.Refresh()
        Yardlinetoballon()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        If endcheck Then
            Clock()
            Checkendhalfgame()
        End If
    End Sub

    ''' <summary>
    ''' Holding on the home return team: 10 yards back from the end of the return (half the
    ''' distance to the goal when closer).
    ''' </summary>
    Sub Vactionkicksoffholding()
        soundvhold()
        KickHolding(hraw, 10, KickLine() & " ")
        VkicksOffresolution = True
    End Sub

    Sub Hactionkicksoffholding()
        soundvhold()
        KickHolding(vraw, -10, KickLine() & " ")
        HkicksOffresolution = True
    End Sub

    Sub KickHolding(retraw() As String, ByVal yards As Integer, ByVal playline As String)
        If yards > 0 And yardline + yards > 99 Then yards = (100 - yardline) \ 2
        If yards < 0 And yardline + yards < 1 Then yards = -(yardline \ 2)
        yardline = yardline + yards
        Yardlinetoballon()
        pbp.Text = "Holding on the " & retraw(0) & " return team. " & Math.Abs(yards) & " yards, and the ball goes back to " & KickSpot() & "."
        pbp.Refresh()
        Gamesummary.AppendText(Environment.NewLine & playline & "(PENALTY: " & retraw(27) & " holding " & Math.Abs(yards) & " yards)")
        Gamesummary.AppendText(Environment.NewLine & ScoreHeader(retraw(0)))
        Gamesummary.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
    End Sub

    ''' <summary>
    ''' The visitors recover the fumble on their own kickoff; VactionKicksFUMrecFINAL then gives
    ''' them the series.
    ''' </summary>
    Sub VactionKicksOffFUMlost()
        BalltoVisteam()
        specialfumblename()
        soundvfumrec()
        KickFumbleLost(vraw, hraw, "h")
        hturn = hturn + 1
        VkicksofffumlostFINAL = True
    End Sub

    Sub HactionKicksOffFUMlost()
        BalltoHometeam()
        specialfumblename()
        soundhfumrec()
        KickFumbleLost(hraw, vraw, "v")
        vturn = vturn + 1
        HkicksofffumlostFINAL = True
    End Sub

    Sub KickFumbleLost(kickraw() As String, retraw() As String, ByVal retside As String)
        pbp.Text = "The " & kickraw(0) & " recover the fumble! " & fumbleretainer & "!"
        pbp.Refresh()
        KRcount(retside, "kry", kickreturn)
        KRcount(retside, "krf", 1)
        Yardlinetoballon()
        Gamesummary.AppendText(Environment.NewLine & KickLine() & ", fum lost - " & fumbleretainer & " recovers")
        Gamesummary.AppendText(Environment.NewLine & ScoreHeader(kickraw(0)))
        Gamesummary.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
    End Sub

    ''' <summary>
    ''' The onside kick travels kickoffdistance from the kicking 35; the kicking side gets it back
    ''' one time in four.
    ''' </summary>
    Sub ActionOnsidesResult()
        Dim vkick As Boolean = gotovkickoff = 1
        If vkick Then yardline = 35 + kickoffdistance Else yardline = 65 - kickoffdistance
        Dim kickersRecover As Boolean = Dice.Next(1, 5) = 1
        If vkick = kickersRecover Then BalltoVisteam() Else BalltoHometeam()
        Dim team As String = If(vposssb.Visible, vraw(0), hraw(0))
        If vposssb.Visible Then soundvonsides() Else soundhonsides()
        If kickersRecover Then
            pbp.Text = "The " & team & " RECOVER the onside kick at " & KickSpot() & "!"
        Else
            pbp.Text = "The " & team & " fall on it at " & KickSpot() & ". The onside kick fails."
        End If
        pbp.Refresh()
        Gamesummary.AppendText(Environment.NewLine & "- & -- @ " & If(vkick, vraw(27), hraw(27)) & " " & TeamSelect.KOfromBOX.SelectedItem & " " & playerchooser.SelectedItem & " onside kick " & (kickoffdistance + 35 - KOspot()) & " yards, recovered by " & If(vposssb.Visible, vraw(27), hraw(27)))
        Gamesummary.AppendText(Environment.NewLine & ScoreHeader(team))
        Gamesummary.Refresh()
        injuredNOSTATS = True
        KickSeries(team, vposssb.Visible And yardline >= 90 Or hposssb.Visible And yardline <= 10)
    End Sub

    ''' <summary>
    ''' The kickoff return reached the end zone (Tier3KR): six points for the returning side.
    ''' </summary>
    Sub ActionKRTD()
        KRcount(If(vposssb.Visible, "v", "h"), "kry", kickreturn)
        KRcount(If(vposssb.Visible, "v", "h"), "krt", 1)
        KRgridAdd(If(vposssb.Visible, vKRData, hKRdata), kickreturn, 1)
        ReturnTouchdown(KickLine() & " for a touchdown", kickreturn & " yd Kickoff Return")
    End Sub

    ''' <summary>
    ''' A punt or free kick return (Tier4SPKR) reached the end zone; puntreturnyds has not yet been
    ''' added to yardline.
    ''' </summary>
    Sub ActionSKRTD()
        Dim side As String = If(vposssb.Visible, "v", "h")
        Dim kickKind As String = If(puntORsafety = "punts", "Punt", "Free Kick")
        KRcount(side, If(kickKind = "Punt", "pry", "kry"), puntreturnyds)
        KRcount(side, If(kickKind = "Punt", "prt", "krt"), 1)
        If kickKind = "Punt" Then
            KRgridAdd(If(side = "v", vPRdata, hPRdata), puntreturnyds, 1)
        Else
            KRgridAdd(If(side = "v", vKRData, hKRdata), puntreturnyds, 1)
        End If
        ReturnTouchdown(If(puntORsafety = "sends the free kick", "- & --", Down & " & " & Distancesb.Text) & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards for a touchdown", puntreturnyds & " yd " & kickKind & " Return")
    End Sub

    Sub ReturnTouchdown(ByVal summaryline As String, ByVal scoreline As String)
        Soundscore()
        pbp.Text = "TOUCHDOWN " & kickreturner & "!"
        pbp.Refresh()
        xpallow = 1
        If vposssb.Visible = True Then
            vscore = vscore + 6
            Vtdsb()
            vscoresb.Text = vscore
            vscoresb.Refresh()
        Else
            hscore = hscore + 6
            Htdsb()
            hscoresb.Text = hscore
            hscoresb.Refresh()
        End If
        Gamesummary.AppendText(Environment.NewLine & summaryline)
        Gamesummary.Refresh()
        If Summary.Text = "---------------------------------------------------------------------------" Then Else Summary.AppendText(Environment.NewLine & "----------")
        Timeforsum()
        If vposssb.Visible = True Then
            Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & vraw(27).PadRight(4, " ") & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, " ") & kickreturner & " " & scoreline)
            yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
        Else
            Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & hraw(27).PadRight(4, " ") & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, " ") & kickreturner & " " & scoreline)
            yardline = TeamSelect.PATBOX.SelectedItem
        End If
        BallOn = TeamSelect.PATBOX.SelectedItem
        ballOnsb.Text = BallOn
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        Clock()
        postTD = True
    End Sub

    ''' <summary>
    ''' Credits a tackle on a return to a healthy linebacker or defensive back of the covering side
    ''' (the side without the ball), in its defense table, as FakeTackler does for fakes.
    ''' </summary>
    Public Sub specialTeamsTackle()
        Dim side As String = If(vposssb.Visible, "h", "v")
        Dim raw() As String = If(vposssb.Visible, hraw, vraw)
        Dim grid As DataGridView = If(vposssb.Visible, hDefense, vDefense)
        Dim tackler As String = ""
        For tries As Integer = 1 To 40
            Dim n As Integer = Dice.Next(1, 7)
            Dim pos As String = If(Dice.Next(1, 3) = 1, "LB", "DB")
            Dim i As Integer = If(pos = "LB", 322 + 7 * (n - 1), 268 + 9 * (n - 1))
            If Len(raw(i)) > 1 And raw(i) <> kickreturner And CBool(ModField(side & pos & n & "injured").GetValue(Nothing)) = False Then
                tackler = raw(i)
                Exit For
            End If
        Next
        If tackler = "" Then Exit Sub
        For lk As Integer = 0 To grid.RowCount - 1
            If grid.Rows(lk).IsNewRow Then Exit For
            If grid(0, lk).Value = tackler Then
                grid(1, lk).Value = CInt(grid(1, lk).Value) + 1
                Exit For
            ElseIf grid(0, lk).Value = "" Then
                grid(0, lk).Value = tackler
                grid(1, lk).Value = 1
                For c As Integer = 2 To grid.ColumnCount - 1
                    grid(c, lk).Value = 0
                Next
                Exit For
            End If
        Next
        grid.Refresh()
    End Sub

End Class
