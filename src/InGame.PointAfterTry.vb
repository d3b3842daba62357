Partial Public Class InGame
    Inherits System.Windows.Forms.Form

#Region " Fake punts and fake field goals "

    ''' <summary>
    ''' The fake run button. Its text tells a punt fake ("FAKE PUNT RUN") from a field goal fake:
    ''' a punt fake still goes through the return team's choice and the snap, a field goal fake
    ''' (defense already set) starts at once.
    ''' </summary>
    Private Sub puntFakeRun_Click(sender As Object, e As EventArgs) Handles puntFakeRun.Click
        kickTheFG.Visible = False
        If puntFakeRun.Text = "FAKE PUNT RUN" Then
            puntfakerunaction = True
            puntawayfrom = False
            Puntreturnchoice()
        Else
            puntFakeRun.Visible = False
            puntFakePass.Visible = False
            soundsnap()
            GoFakePuntRun()
        End If
    End Sub

    Private Sub FakePuntPass_Click(sender As Object, e As EventArgs) Handles puntFakePass.Click
        kickTheFG.Visible = False
        If puntFakeRun.Text = "FAKE PUNT RUN" Then
            puntfakepassaction = True
            puntawayfrom = False
            Puntreturnchoice()
        Else
            puntFakeRun.Visible = False
            puntFakePass.Visible = False
            soundsnap()
            GoFakePuntPass()
        End If
    End Sub

    ''' <summary>
    ''' The punter (or the holder on a field goal) runs with the ball; the puntRunAttempt check
    ''' in Actionroll decides success.
    ''' </summary>
    Sub GoFakePuntRun()
        If puntFakeRun.Text = "FAKE PUNT RUN" Then
            fakePuntRunner = playerchooser.SelectedItem
        Else
            fakePuntRunner = Holder
        End If
        ballcarrier = fakePuntRunner
        soundrunning()
        pbp.Text = "It's a FAKE! " & fakePuntRunner & " takes off running!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        puntRunAttempt = True
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' The punter (or the holder) throws; the receiver is drawn by DetermineFakeReceiver and the
    ''' puntPassAttempt check in Actionroll decides success.
    ''' </summary>
    Sub GoFakePuntPass()
        If puntFakeRun.Text = "FAKE PUNT RUN" Then
            passer = playerchooser.SelectedItem
        Else
            passer = Holder
        End If
        DetermineFakeReceiver()
        soundsnappass()
        pbp.Text = "It's a FAKE! " & passer & " looks to throw..."
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        puntPassAttempt = True
        Timer3.Start()
    End Sub

    Sub FakePuntRunSuccess()
        fakeLength = If(Distance = -1, If(vposssb.Visible, 100 - yardline, yardline), Distance) + Dice.Next(0, 6)
        If Dice.Next(1, 6) = 1 Then fakeLength = fakeLength + Dice.Next(10, 50)
        soundrunning()
        pbp.Text = fakePuntRunner & " gets outside... he has the first down!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        fakeRunTier2 = True
    End Sub

    Sub FakeRunTier2Action()
        If fakeLength > 20 Then
            Soundreaction()
            pbp.Text = "He's still going! " & fakePuntRunner & " is in the open field!"
            pbp.Refresh()
            Timer3.Interval = speeed * 2
            fakeRunTier3 = True
        Else
            FakeRunTier3Action()
        End If
    End Sub

    Sub FakeRunTier3Action()
        Fakefinish(fakePuntRunner, fakePuntRunner & " fake" & If(puntFakeRun.Text = "FAKE PUNT RUN", " punt", " field goal") & " run for " & fakeLength & " yards", "Run")
    End Sub

    Sub FakePuntRunFailure()
        fakeLength = Dice.Next(-3, Math.Max(Distance, 1))
        soundtackle()
        pbp.Text = "...but " & fakePuntRunner & " is stopped short!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        fakePuntRunFailWrap = True
    End Sub

    Sub FakePuntRunFailureEnd()
        Fakefail(fakePuntRunner & " fake" & If(puntFakeRun.Text = "FAKE PUNT RUN", " punt", " field goal") & " run for " & fakeLength & " yards")
    End Sub

    Sub FakePuntPassSuccess()
        fakeLength = If(Distance = -1, If(vposssb.Visible, 100 - yardline, yardline), Distance) + Dice.Next(0, 8)
        If Dice.Next(1, 5) = 1 Then fakeLength = fakeLength + Dice.Next(10, 45)
        soundcatch()
        pbp.Text = passer & " throws for " & receivername & "... CAUGHT!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        fakePuntPassSuccessAction = True
    End Sub

    Sub FakePuntPassSuccessAction1()
        pbp.Text = receivername & " turns upfield with the first down!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        If fakeLength >= 20 Then
            fakePuntPassSuccess2 = True
        Else
            fakePuntPassSuccess4 = True
        End If
    End Sub

    Sub FakePuntPassSuccessAction2()
        soundrunning()
        pbp.Text = receivername & " has room to run!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        If fakeLength >= 35 Then
            fakePuntPassSuccess3 = True
        Else
            fakePuntPassSuccess4 = True
        End If
    End Sub

    Sub FakePuntPassSuccessAction3()
        Soundreaction()
        pbp.Text = "Down the sideline!"
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        fakePuntPassSuccess4 = True
    End Sub

    Sub FakePuntPassSuccessAction4()
        Fakefinish(receivername, passer & " fake" & If(puntFakeRun.Text = "FAKE PUNT RUN", " punt", " field goal") & " pass to " & receivername & " for " & fakeLength & " yards", "Pass from " & passer)
    End Sub

    ''' <summary>
    ''' A failed fake pass: six in ten fall incomplete, one in ten is intercepted, and the rest are
    ''' caught 3 yards downfield but short of the first down.
    ''' </summary>
    Sub FakePuntPassFailure()
        Dim badroll As Integer = Dice.Next(1, 11)
        pbp.Text = passer & " throws for " & receivername & "..."
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        If badroll <= 6 Then
            fakePuntPassBadINC = True
        ElseIf badroll = 7 Then
            fakePuntPassBadINT = True
        Else
            fakeLength = Math.Max(0, Math.Min(3 + Dice.Next(0, 4), Distance - 1))
            fakePuntPassBadCOM = True
        End If
    End Sub

    Sub FakePuntPassShortAction()
        Fakefail(passer & " fake" & If(puntFakeRun.Text = "FAKE PUNT RUN", " punt", " field goal") & " pass to " & receivername & " for " & fakeLength & " yards")
    End Sub

    ''' <summary>
    ''' Ends a successful fake: a touchdown when fakeLength reaches the goal, else a first down
    ''' where the tackler (FakeTackler) brings the man down.
    ''' </summary>
    Private Sub Fakefinish(player As String, playtext As String, kind As String)
        Dim togo As Integer = If(vposssb.Visible, 100 - yardline, yardline)
        If fakeLength >= togo Then
            fakeLength = togo
            pbp.Text = player & " is in for the TOUCHDOWN!"
            pbp.Refresh()
            Kicktouchdown(playtext.Substring(0, playtext.LastIndexOf(" for ")) & " for " & fakeLength & " yards and a touchdown", player, fakeLength, kind)
        Else
            If vposssb.Visible = True Then
                yardline = yardline + fakeLength
            Else
                yardline = yardline - fakeLength
            End If
            FakeTackler()
            Yardlinetoballon()
            soundtackle()
            pbp.Text = player & " is brought down by " & fakeTackleMan & " after a " & fakeLength & "-yard gain. First down!"
            pbp.Refresh()
            Kicklog(playtext & " (" & fakeTackleMan & ")", If(vposssb.Visible, vraw(0), hraw(0)))
            Down = 1
            downsb.Text = Down
            If vposssb.Visible = True Then
                Vis1stand10orG()
            Else
                Home1stand10orG()
            End If
            Timer3.Interval = speeed * 3
            Clock()
            Checkendhalfgame()
        End If
    End Sub

    ''' <summary>
    ''' Ends a fake stopped short: on fourth down the ball goes over at the spot, before fourth
    ''' down the next down follows.
    ''' </summary>
    Private Sub Fakefail(playtext As String)
        If vposssb.Visible = True Then
            yardline = yardline + fakeLength
        Else
            yardline = yardline - fakeLength
        End If
        If yardline < 1 Then yardline = 1
        If yardline > 99 Then yardline = 99
        FakeTackler()
        If Down < 4 Then
            Kicklog(playtext & " (" & fakeTackleMan & ")", If(vposssb.Visible, vraw(0), hraw(0)))
            Down = Down + 1
            downsb.Text = Down
            ' Goal to go (-1) stays goal to go.
            If Distance <> -1 Then Distance = Distance - fakeLength
            If Distance <> -1 Then Distancesb.Text = Distance
            Yardlinetoballon()
            Timer3.Interval = speeed * 3
            Clock()
            Checkendhalfgame()
        Else
            pbp.Text = "They come up short! Turnover on downs."
            pbp.Refresh()
            Conversionfailure()
            Kickend(vposssb.Visible, playtext & " (" & fakeTackleMan & "), turnover on downs")
        End If
    End Sub

#End Region

#Region " Special teams, field goals and tries "

    ''' <summary>
    ''' The user's special teams call: the healthy kickers fill both lists and the punt and field
    ''' goal buttons are shown.
    ''' </summary>
    Private Sub SPECIAL_Click(sender As Object, e As EventArgs) Handles SPECIAL.Click
        Run.Visible = False
        PASS.Visible = False
        SPECIAL.Visible = False
        QBKNEEL.Visible = False
        Fillkickers()
        playerchooser.Visible = True
        FGchooser.Visible = True
        PUNT.Visible = True
        FIELDGOAL.Visible = True
        BACK.Visible = True
    End Sub

    ''' <summary>
    ''' Lists the healthy kickers of the side with the ball in playerchooser (punter, field 416
    ''' first) and FGchooser (kicker, field 417 first).
    ''' </summary>
    Private Sub Fillkickers()
        Dim raw() As String = If(vposssb.Visible, vraw, hraw)
        Dim hurt() As Boolean
        If vposssb.Visible = True Then
            hurt = {vK1injured, vK2injured, vK3injured, vK4injured, vK5injured}
        Else
            hurt = {hK1injured, hK2injured, hK3injured, hK4injured, hK5injured}
        End If
        playerchooser.Items.Clear()
        FGchooser.Items.Clear()
        For k As Integer = 0 To 4
            If hurt(k) = False And raw(223 + 9 * k).Length > 1 Then
                playerchooser.Items.Add(raw(223 + 9 * k))
                FGchooser.Items.Add(raw(223 + 9 * k))
            End If
        Next
        If playerchooser.Items.Contains(raw(416)) Then
            playerchooser.SelectedItem = raw(416)
        ElseIf playerchooser.Items.Count > 0 Then
            playerchooser.SelectedIndex = 0
        End If
        If FGchooser.Items.Contains(raw(417)) Then
            FGchooser.SelectedItem = raw(417)
        ElseIf FGchooser.Items.Count > 0 Then
            FGchooser.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The field goal unit is set: the length, the holder and the kicker's chance (FGPercent) are
    ''' worked out, then preFG1point1 takes the defense's choice.
    ''' </summary>
    Sub PreFG1action()
        puntORsafety = ""
        If vposssb.Visible = True Then
            FGlength = 100 - yardline + 17
        Else
            FGlength = yardline + 17
        End If
        FindHolder()
        Dim raw() As String = If(vposssb.Visible, vraw, hraw)
        FGPercent = 0
        For n As Integer = 223 To 259 Step 9
            If raw(n) = CStr(FGchooser.SelectedItem) Then
                ' Under 31 yards reads name+2, 31 to 49 name+3, 50 and over name+4. Each yard past
                ' the range at name+5 costs 6.
                Dim acc As String = raw(n + If(FGlength < 31, 2, If(FGlength < 50, 3, 4)))
                If IsNumeric(acc) Then FGPercent = CInt(acc)
                If IsNumeric(raw(n + 5)) AndAlso CInt(raw(n + 5)) < FGlength Then FGPercent -= 6 * (FGlength - CInt(raw(n + 5)))
                Exit For
            End If
        Next
        If weathernumber > 5 Or weathernumber < -5 Then FGPercent = FGPercent - 5
        pbp.Text = FGchooser.SelectedItem & " lines up for a " & FGlength & "-yard try. " & Holder & " will hold..."
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        preFG1point1 = True
    End Sub

    Private Sub KickPAT_Click(sender As Object, e As EventArgs) Handles kickPAT.Click
        kickPAT.Visible = False
        gofor2.Visible = False
        twoptkneel.Visible = False
        Fillkickers()
        pbp.Text = FGchooser.SelectedItem & " comes on for the extra point..."
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        PATsnap = True
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' The extra point kick: the kicker's short accuracy plus 5, less 5 from beyond 5 yards out
    ''' and less 5 in bad weather.
    ''' </summary>
    Sub ActionPATresult()
        Dim raw() As String = If(vposssb.Visible, vraw, hraw)
        Dim chance As Integer = 95
        For n As Integer = 223 To 259 Step 9
            If raw(n) = CStr(FGchooser.SelectedItem) And IsNumeric(raw(n + 2)) Then chance = CInt(raw(n + 2)) + 5
        Next
        If If(vposssb.Visible, 100 - yardline, yardline) > 5 Then chance = chance - 5
        If weathernumber > 5 Or weathernumber < -5 Then chance = chance - 5
        If vposssb.Visible = True Then vXPatt = vXPatt + 1 Else hXPatt = hXPatt + 1
        If Dice.Next(1, 101) <= chance Then
            soundwhistle()
            pbp.Text = "...and the extra point is GOOD."
            pbp.Refresh()
            Tryscore(1, FGchooser.SelectedItem & " kick")
        Else
            soundboo()
            pbp.Text = "...and it's NO GOOD! " & FGchooser.SelectedItem & " misses the extra point!"
            pbp.Refresh()
            Tryfail(FGchooser.SelectedItem & " extra point no good", "kick failed")
        End If
    End Sub

    Sub PATblockaction()
        soundkickblock()
        pbp.Text = "...and the kick is BLOCKED! No good!"
        pbp.Refresh()
        If vposssb.Visible = True Then vXPatt = vXPatt + 1 Else hXPatt = hXPatt + 1
        Tryfail(FGchooser.SelectedItem & " extra point blocked", "kick blocked")
    End Sub

    ''' <summary>
    ''' Adds a good try's points (1 kick, 2 conversion) for the side with the ball.
    ''' </summary>
    Private Sub Tryscore(points As Integer, how As String)
        If vposssb.Visible = True Then
            vscore = vscore + points
            If points = 1 Then Vxpsb() Else Vsafety2ptsb()
            vscoresb.Text = vscore
            vscoresb.Refresh()
            Gamesummary.AppendText(Environment.NewLine & "  Try: " & how & " is good" & Environment.NewLine & "--- " & vraw(27) & " " & vscore & ", " & hraw(27) & " " & hscore & " ---")
        Else
            hscore = hscore + points
            If points = 1 Then Hxpsb() Else Hsafety2ptsb()
            hscoresb.Text = hscore
            hscoresb.Refresh()
            Gamesummary.AppendText(Environment.NewLine & "  Try: " & how & " is good" & Environment.NewLine & "--- " & hraw(27) & " " & hscore & ", " & vraw(27) & " " & vscore & " ---")
        End If
        Gamesummary.Refresh()
        Summary.AppendText(" (" & how & ")")
        Aftertry()
    End Sub

    Private Sub Tryfail(playtext As String, note As String)
        Gamesummary.AppendText(Environment.NewLine & "  Try: " & playtext)
        Gamesummary.Refresh()
        Summary.AppendText(" (" & note & ")")
        Aftertry()
    End Sub

    ''' <summary>
    ''' After the try the scoring side kicks off, unless the half or the game is over.
    ''' </summary>
    Private Sub Aftertry()
        goingfortwo = False
        xpallow = 0
        Resetfatigue()
        Down = 1
        Distance = 10
        downsb.Text = Down
        Distancesb.Text = Distance
        If speeed = 1990 Then
            Timer3.Interval = speeed * 2.5
        Else
            Timer3.Interval = speeed * 3
        End If
        If halfover = 1 Then
            halftimeSTART = True
        ElseIf gameover = -1 Then
            game_is_overPOSTSCORE = True
        Else
            If Time = "0:00" Then quarter_is_over = True
            If vposssb.Visible = True Then
                vpregameprekick = True
            Else
                hpregameprekick = True
            End If
        End If
        Timer3.Enabled = True
        Timer3.Start()
    End Sub

    Private Sub Twoptkneel_Click(sender As Object, e As EventArgs) Handles twoptkneel.Click
        kickPAT.Visible = False
        gofor2.Visible = False
        twoptkneel.Visible = False
        soundkneelwhistle()
        pbp.Text = "They'll just take a knee on the try."
        pbp.Refresh()
        Tryfail(If(vposssb.Visible, vraw(27), hraw(27)) & " kneel, no try", "no try")
    End Sub

    ''' <summary>
    ''' Going for two: the ball is at the 2. A human defense picks from Defenseselect (the key
    ''' handler then starts the try); a CPU defense picks through Twoptdefense.
    ''' </summary>
    Private Sub Gofor2_Click(sender As Object, e As EventArgs) Handles gofor2.Click
        kickPAT.Visible = False
        gofor2.Visible = False
        twoptkneel.Visible = False
        goingfortwo = True
        yardline = If(vposssb.Visible, 98, 2)
        BallOn = 2
        pbp.Text = "They're going for two!"
        pbp.Refresh()
        If vposssb.Visible = True And hdcontrol = True Or hposssb.Visible = True And vdcontrol = True Then
            Defenseselect.Visible = True
            Timer3.Stop()
        Else
            Timer3.Interval = speeed
            twoptDredux = True
            Timer3.Start()
        End If
    End Sub

    ''' <summary>
    ''' The CPU defense for a two-point try, mostly goal line. A CPU offense then picks its play
    ''' (cpu2ptredux); a human one gets the run and pass buttons.
    ''' </summary>
    Sub Twoptdefense()
        goingfortwo = False
        Select Case Dice.Next(1, 11)
            Case 1 To 5
                defenseeffect = 2
                Defensivechoice.Text = "Goal Line Defense"
            Case 6 To 7
                defenseeffect = 4
                Defensivechoice.Text = "Pass Defense"
            Case 8
                defenseeffect = 5
                Defensivechoice.Text = "Blitzing Defense"
            Case 9
                defenseeffect = 3
                Defensivechoice.Text = "Run Defense"
            Case Else
                defenseeffect = 1
                Defensivechoice.Text = "Normal Defense"
        End Select
        defenseisset = True
        If vposssb.Visible = True And vocontrol = False Or hposssb.Visible = True And hocontrol = False Then
            Timer3.Interval = speeed
            cpu2ptredux = True
        Else
            Runfor2pt.Visible = True
            Passfor2pt.Visible = True
            Timer3.Stop()
        End If
    End Sub

    Private Sub Runfor2pt_Click(sender As Object, e As EventArgs) Handles Runfor2pt.Click
        Runfor2pt.Visible = False
        Passfor2pt.Visible = False
        If vposssb.Visible = True Then vRBComboBox1.Visible = True Else hRBComboBox1.Visible = True
        If Runtype.SelectedIndex < 0 Then Runtype.SelectedIndex = 0
        Runtype.Visible = True
        runit2.Visible = True
    End Sub

    Private Sub Passfor2pt_Click(sender As Object, e As EventArgs) Handles Passfor2pt.Click
        Runfor2pt.Visible = False
        Passfor2pt.Visible = False
        If vposssb.Visible = True Then vQBComboBox1.Visible = True Else hQBCombobox1.Visible = True
        If Passtype.SelectedIndex < 0 Then Passtype.SelectedIndex = 0
        Passtype.Visible = True
        passit2.Visible = True
    End Sub

    ''' <summary>
    ''' The visitors' CPU two-point call: run or pass, even odds, with a short pass type.
    ''' </summary>
    Sub Vcpu2pt()
        Defensivechoice.Visible = True
        If Dice.Next(1, 3) = 1 Then
            Runtype.SelectedIndex = Dice.Next(0, 4)
            If vRBComboBox1.SelectedIndex < 0 And vRBComboBox1.Items.Count > 0 Then vRBComboBox1.SelectedIndex = 0
            vtwopointRunClick = True
        Else
            Passtype.SelectedIndex = Dice.Next(0, 6)
            vtwopointPassClick = True
        End If
        Timer3.Interval = speeed * 2
        Timer3.Start()
    End Sub

    Sub Hcpu2pt()
        Defensivechoice.Visible = True
        If Dice.Next(1, 3) = 1 Then
            Runtype.SelectedIndex = Dice.Next(0, 4)
            If hRBComboBox1.SelectedIndex < 0 And hRBComboBox1.Items.Count > 0 Then hRBComboBox1.SelectedIndex = 0
            htwopointRunClick = True
        Else
            Passtype.SelectedIndex = Dice.Next(0, 6)
            htwopointPassClick = True
        End If
        Timer3.Interval = speeed * 2
        Timer3.Start()
    End Sub

    ''' <summary>
    ''' The snap of a two-point run. RC, the run's roll, is -35 to 50 less 10 against a goal line
    ''' or run defense and plus 10 against pass, blitz or prevent; above 0 it scores. A dive or
    ''' sneak is kept by the quarterback half the time.
    ''' </summary>
    Sub Action2ptrunSTART()
        If announceWildcat = True Then
            announceWildcat = False
            pbp.Text = ballcarrier & " is in the wildcat..."
            pbp.Refresh()
            Timer3.Interval = speeed * 2.5
            postRun2wildcat = True
            Exit Sub
        End If
        soundsnap()
        RC = Dice.Next(-35, 51)
        If defenseeffect = 2 Or defenseeffect = 3 Then
            RC = RC - 10
        ElseIf defenseeffect >= 4 Then
            RC = RC + 10
        End If
        Timer3.Interval = speeed * 2
        Dim qb As String = CStr(If(vposssb.Visible, vQBComboBox1.SelectedItem, hQBCombobox1.SelectedItem))
        If Runtype.SelectedIndex = 3 And qb <> "" And Dice.Next(1, 3) = 1 Then
            ballcarrier = qb
            pbp.Text = "The snap... it looks like a handoff..."
            twopointrunQB = True
        Else
            pbp.Text = "The snap... handoff to " & ballcarrier & "..."
            twopointrunEND = True
        End If
        pbp.Refresh()
    End Sub

    Sub Action2ptrunEND()
        If RC > 0 Then
            soundcheerwhistle()
            pbp.Text = ballcarrier & " dives in! The two-point conversion is GOOD!"
            pbp.Refresh()
            Tryscore(2, ballcarrier & " run")
        Else
            soundtackle()
            pbp.Text = ballcarrier & " is stopped short! The two-point try fails."
            pbp.Refresh()
            Tryfail(ballcarrier & " two-point run failed", "2pt run failed")
        End If
    End Sub

    ''' <summary>
    ''' Ends a two-point pass from Action2ptpassMID's passresult: 1 is caught for two, 0 falls
    ''' incomplete and -1 is a sack.
    ''' </summary>
    Sub Action2ptpassEND()
        If passresult = 1 Then
            soundcatchcheerwhistle()
            pbp.Text = "...and " & receivername & " makes the catch! The two-point conversion is GOOD!"
            pbp.Refresh()
            Tryscore(2, passer & " pass to " & receivername)
        ElseIf passresult = 0 Then
            soundbatoohwhistle()
            pbp.Text = "...and it's INCOMPLETE! The two-point try fails."
            pbp.Refresh()
            Tryfail(passer & " two-point pass to " & receivername & " incomplete", "2pt pass failed")
        Else
            soundwhistle()
            pbp.Text = "The two-point try fails."
            pbp.Refresh()
            Tryfail(passer & " sacked on the two-point try", "2pt pass failed")
        End If
    End Sub

#End Region

End Class
