Partial Class InGame
    Inherits Form

    ' Yards an intercepted pass is run back, rolled in INTreturnAction and applied in ActionBIGintEND.
    Private intreturnyds As Integer

    Private Sub PASS_Click(sender As Object, e As EventArgs) Handles PASS.Click
        ' The pass call: the play buttons give way to the pass type list and the PASS IT button.
        Run.Visible = False
        PASS.Visible = False
        SPECIAL.Visible = False
        QBKNEEL.Visible = False
        If Passtype.SelectedIndex < 0 Then Passtype.SelectedIndex = 0
        Passtype.Visible = True
        Playaction.Visible = True
        passit.Visible = True
        BACK.Visible = True
        OutofBounds.Visible = True
        Inbounds.Visible = True
        If vposssb.Visible = True Then vQBComboBox1.Visible = True Else hQBCombobox1.Visible = True
    End Sub

    Private Sub Run_Click(sender As Object, e As EventArgs) Handles Run.Click
        ' The run call: the run type list, the ball carrier list and the RUN IT button.
        Run.Visible = False
        PASS.Visible = False
        SPECIAL.Visible = False
        QBKNEEL.Visible = False
        If Runtype.SelectedIndex < 0 Then Runtype.SelectedIndex = 0
        Runtype.Visible = True
        vr1.Visible = True
        BACK.Visible = True
        OutofBounds.Visible = True
        Inbounds.Visible = True
        If vposssb.Visible = True Then vRBComboBox1.Visible = True Else hRBComboBox1.Visible = True
    End Sub

    ''' <summary>
    ''' Handles one click of the pass button, the twin of Vr1_Click: a fourth-down callout, a
    ''' wildcat announcement or a presnap penalty take the click first; otherwise the passer is
    ''' read from the QB box and the snap hands on to PrePass.
    ''' </summary>
    Sub Passit_Click(sender As Object, e As EventArgs) Handles passit.Click
        Defensivechoice.Visible = True
        Dchoice = Defensivechoice.Text
        passit.Visible = False
        prioryardline = ballOnsb.Text
        If prioryardline.Length = 1 Then
            prioryardline = prioryardline & " "
        ElseIf prioryardline = "50" Then
            prioryardline = "50   "
        End If
        If yardline < 50 Then
            priorside = vraw(27)
        ElseIf yardline > 50 Then
            priorside = hraw(27)
        Else
            priorside = ""
        End If
        Passtype.Visible = False
        Playaction.Visible = False
        BACK.Visible = False
        OutofBounds.Visible = False
        Inbounds.Visible = False
        vQBComboBox1.Visible = False
        hQBCombobox1.Visible = False
        Timer3.Interval = speeed * 2
        Timer3.Enabled = True
        referringButton = "pass"
        clock_is_stopped = False
        Dim playDec As Decimal = (CDec(vraw(464)) / 2.5) + (CDec(hraw(464)) / 2.5) + crowdnoisepen
        If TeamSelect.PenaltyBOX.Text = "OFF" Then playDec = -5

        If fourthdowncallout = True And Not midAudible = True Then
            fourthdowncallout = False
            pbp.Text = "The offense is staying on the field for fourth down!"
            soundcheer()
            If speeed = 1990 Then Timer3.Interval = CInt(speeed * 2.5) Else Timer3.Interval = speeed * 3
            fourthcalledout = True
            Timer3.Start()
        ElseIf announceWildcat = True And Not midAudible = True Then
            Timer3.Interval = CInt(speeed * 2.5)
            Timer3.Start()
            If vposssb.Visible = True Then
                pbp.Text = (vQBComboBox1.SelectedItem & " is in the wildcat...")
            Else
                pbp.Text = (hQBCombobox1.SelectedItem & " is in the wildcat...")
            End If
            announceWildcat = False
            postPasswildcat = True
        ElseIf Dice.Next(1, 101) <= playDec And midAudible = False Then
            crowdnoise = True
            Timer3.Interval = speeed * 0.1
            presnapPENALTY = True
        Else
            midAudible = False
            crowdnoise = True
            crowdnoisepen = 0
            ' Same five-play window as the run button, with "P" for a pass.
            Dim rolling5() As String = If(vposssb.Visible = True, rolling5v, rolling5h)
            For i As Integer = 0 To 3
                rolling5(i) = rolling5(i + 1)
            Next
            rolling5(4) = "P"
            rolling5passcount = rolling5.Count(Function(x) x = "P")
            rolling5runcount = rolling5.Count(Function(x) x = "R")
            passer = If(vposssb.Visible = True, vQBComboBox1.SelectedItem, hQBCombobox1.SelectedItem)
            SetPasser()
            soundsnappass()
            If Playaction.Checked = True Then
                pbp.Text = passer & " fakes the handoff and drops back to pass..."
            Else
                pbp.Text = passer & " is back to pass..."
            End If
            pbp.Refresh()
            PrePass = True
            Timer3.Start()
        End If
    End Sub

    ' Reads the passer's QB slot (8 entries apart from 28): the pass rating at +1 starts
    ' QBthrowrating, the grade at +2 is passerint and the run rating at +3 is passerscram. A
    ' passer in no QB slot (a wildcat runner) throws as a grade D.
    Private Sub SetPasser()
        Dim r() As String = If(vposssb.Visible = True, vraw, hraw)
        QBthrowrating = 25
        passerint = "D"
        passerscram = 0
        For s As Integer = 28 To 52 Step 8
            If r(s) = passer Then
                QBthrowrating = CInt(Val(r(s + 1)))
                passerint = r(s + 2)
                passerscram = CInt(Val(r(s + 3)))
                Exit For
            End If
        Next
    End Sub

    Sub Passit2_Click(sender As Object, e As EventArgs) Handles passit2.Click
        ' Two-point pass: the try itself runs from twopointpassSTART.
        passit2.Visible = False
        runit2.Visible = False
        Passtype.Visible = False
        vQBComboBox1.Visible = False
        hQBCombobox1.Visible = False
        passer = If(vposssb.Visible = True, vQBComboBox1.SelectedItem, hQBCombobox1.SelectedItem)
        SetPasser()
        Timer3.Interval = speeed * 2
        twopointpassSTART = True
        Timer3.Start()
    End Sub

    Sub Runit2_Click(sender As Object, e As EventArgs) Handles runit2.Click
        ' Two-point run: the try itself runs from twopointrunSTART.
        passit2.Visible = False
        runit2.Visible = False
        Runtype.Visible = False
        vRBComboBox1.Visible = False
        hRBComboBox1.Visible = False
        ballcarrier = If(vposssb.Visible = True, vRBComboBox1.SelectedItem, hRBComboBox1.SelectedItem)
        Timer3.Interval = speeed * 2
        twopointrunSTART = True
        Timer3.Start()
    End Sub

    Sub QBKNEEL_Click(sender As Object, e As EventArgs) Handles QBKNEEL.Click
        ' The quarterback takes the snap and goes down a yard behind the line. The text ends in
        ' "knee.", which the CPU timeout logic reads.
        Run.Visible = False
        PASS.Visible = False
        SPECIAL.Visible = False
        QBKNEEL.Visible = False
        Dchoice = Defensivechoice.Text
        prioryardline = ballOnsb.Text
        If prioryardline.Length = 1 Then prioryardline = prioryardline & " "
        If yardline < 50 Then priorside = vraw(27) Else If yardline > 50 Then priorside = hraw(27) Else priorside = ""
        xpallow = 0
        Fumblecheck = 0
        ballcarrier = If(vposssb.Visible = True, vQBComboBox1.SelectedItem, hQBCombobox1.SelectedItem)
        runORscramble = "kneels"
        Runyards = -1
        If vposssb.Visible = True Then yardline = yardline - 1 Else yardline = yardline + 1
        soundkneelwhistle()
        pbp.Text = ballcarrier & " takes the snap and takes a knee."
        pbp.Refresh()
        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " kneels for -1 (vs " & Dchoice & ")")
        Gamesummary.Refresh()
        Yardlinetoballon()
        RunstatsUPDATE()
        Conversionfailure()
        Clock()
        Timer3.Interval = speeed * 2
        check1Dor4D = True
        Timer3.Start()
    End Sub

    Sub Spike2action()
        ' The spike counts as an incomplete pass and stops the clock.
        passer = If(vposssb.Visible = True, vQBComboBox1.SelectedItem, hQBCombobox1.SelectedItem)
        soundballhitswhistle()
        pbp.Text = passer & " spikes the ball to stop the clock."
        pbp.Refresh()
        StatRow(If(vposssb.Visible = True, vQBData, hQBdata), 2, passer, 0, 1)
        Conversionfailure()
        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " spikes the ball")
        Gamesummary.Refresh()
        Runyards = 0
        clock_is_stopped = True
        Timer3.Interval = speeed * 2
        check1Dor4D = True
    End Sub

    ''' <summary>
    ''' Ends a pass that falls incomplete (or is thrown away when Tossertwo is set): one attempt
    ''' for the passer, the log line, and the down check with the ball where it was.
    ''' </summary>
    Sub PassIncomplete()
        StatRow(If(vposssb.Visible = True, vQBData, hQBdata), 2, passer, 0, 1)
        Conversionfailure()
        If Tossertwo = True Then
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " throws the ball away (vs " & Dchoice & ")")
        Else
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " pass incomplete to " & receivername & " (vs " & Dchoice & ")")
        End If
        Gamesummary.Refresh()
        Tossertwo = False
        Runyards = 0
        Clock()
        clock_is_stopped = True
        Timer3.Interval = speeed * 2
        check1Dor4D = True
    End Sub

    ''' <summary>
    ''' The pass is picked off by intid: the passer is charged an attempt and an interception, the
    ''' defender gets the interception, and the return follows on the next tick.
    ''' </summary>
    Sub InterceptionAction()
        soundcatchboo()
        If vposssb.Visible = True Then
            pbp.Text = "It's INTERCEPTED by " & intid & " of the " & hraw(0) & "!"
        Else
            pbp.Text = "It's INTERCEPTED by " & intid & " of the " & vraw(0) & "!"
        End If
        pbp.Refresh()
        If isFakePuntPass = False Then StatRow(If(vposssb.Visible = True, vQBData, hQBdata), 2, passer, 0, 1, 0, 0, 1)
        StatRow(If(vposssb.Visible = True, hDefense, vDefense), 1, intid, 0, 1)
        Conversionfailure()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        INTreturn = True
    End Sub

    Sub INTreturnAction()
        ' The ball is spotted where it was caught (inside the field), then the return is rolled:
        ' mostly short, sometimes into the open field. Longer returns get more narration tiers.
        If vposssb.Visible = True Then yardline = Math.Min(Math.Max(yardline + caughtat, 1), 99) Else yardline = Math.Min(Math.Max(yardline - caughtat, 1), 99)
        Dim roll As Integer = Dice.Next(1, 101)
        If roll <= 60 Then
            intreturnyds = Dice.Next(0, 11)
        ElseIf roll <= 90 Then
            intreturnyds = Dice.Next(11, 30)
        Else
            intreturnyds = Dice.Next(30, 101)
        End If
        ' The return cannot go past the goal line it runs toward.
        If vposssb.Visible = True Then intreturnyds = Math.Min(intreturnyds, yardline) Else intreturnyds = Math.Min(intreturnyds, 100 - yardline)
        soundrunning()
        pbp.Text = intid & " looks for running room..."
        pbp.Refresh()
        Timer3.Interval = speeed * 2
        If intreturnyds < 15 Then
            INTTier0 = True
        ElseIf intreturnyds < 40 Then
            INTTier1 = True
            INTTier2 = True
        Else
            INTTier1 = True
            INTTier2 = True
            INTTier3 = True
        End If
    End Sub

    ''' <summary>
    ''' Ends an interception return: the ball changes hands where the return ends, or the
    ''' intercepting side scores.
    ''' </summary>
    Sub ActionBIGintEND()
        Dim vThrew As Boolean = vposssb.Visible
        If vThrew Then yardline = yardline - intreturnyds Else yardline = yardline + intreturnyds
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        Dim playText As String = "pass intercepted by " & intid & ", returned " & intreturnyds & " yards"
        isFakePuntPass = False
        If vThrew And yardline <= 0 Or Not vThrew And yardline >= 100 Then
            Soundscore()
            pbp.Text = intid & " takes it all the way back for the TOUCHDOWN!"
            pbp.Refresh()
            StatRow(If(vThrew, hDefense, vDefense), 1, intid, 0, 0, 0, 0, 1)
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & playText & " for TD (vs " & Dchoice & ")")
            Gamesummary.Refresh()
            Turnover(vThrew, True, intid & " " & intreturnyds & " yd Interception Return")
        Else
            soundtackle()
            pbp.Text = intid & " is brought down after a return of " & intreturnyds & " yards."
            pbp.Refresh()
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " " & playText & " (vs " & Dchoice & ")")
            Gamesummary.Refresh()
            Turnover(vThrew, False, "")
        End If
    End Sub

    ' Hands the ball from the side that had it (the visitors when vLost) to the other side at
    ' yardline: a touchdown scores six for the new side and sets up the try, otherwise it is
    ' first and ten for them.
    Private Sub Turnover(vLost As Boolean, isTD As Boolean, summ As String)
        Clock()
        If isTD Then
            If vLost Then
                hscore = hscore + 6
                Htdsb()
                hscoresb.Text = hscore
                hscoresb.Refresh()
            Else
                vscore = vscore + 6
                Vtdsb()
                vscoresb.Text = vscore
                vscoresb.Refresh()
            End If
            If Summary.Text <> "---------------------------------------------------------------------------" Then Summary.AppendText(Environment.NewLine & "----------")
            Timeforsum()
            If vLost Then
                Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & hraw(27).PadRight(4, " "c) & " " & (hscore.ToString & "-" & vscore.ToString).PadRight(7, " "c) & summ)
            Else
                Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & vraw(27).PadRight(4, " "c) & " " & (vscore.ToString & "-" & hscore.ToString).PadRight(7, " "c) & summ)
            End If
        End If
        Down = 1
        downsb.Text = Down
        If vLost Then
            vturn = vturn + 1
            If Not isTD Then Otcheckvposs() Else If qtr > 4 Then votposs = 1
            BalltoHometeam()
        Else
            hturn = hturn + 1
            If Not isTD Then Otcheckhposs() Else If qtr > 4 Then hotposs = 1
            BalltoVisteam()
        End If
        If isTD Then
            xpallow = 1
            If vLost Then yardline = TeamSelect.PATBOX.SelectedItem Else yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
            Yardlinetoballon()
            postTD = True
        Else
            Yardlinetoballon()
            If vLost Then Home1stand10orG() Else Vis1stand10orG()
            nextPlayQBpicker = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the values in adds() to the columns from 1 on of name's row in grid (a new row when
    ''' he has none yet, with every column filled) and sorts the grid on sortCol, as the stat scans
    ''' in Successfulpass do.
    ''' </summary>
    Private Sub StatRow(grid As DataGridView, sortCol As Integer, name As String, ParamArray adds() As Integer)
        If name = "" Then Exit Sub
        Dim row As Integer = 0
        Do While row < grid.RowCount AndAlso CStr(grid(0, row).Value) <> "" AndAlso CStr(grid(0, row).Value) <> name
            row = row + 1
        Loop
        If row = grid.RowCount Then row = grid.Rows.Add()
        grid(0, row).Value = name
        For c As Integer = 1 To grid.ColumnCount - 1
            grid(c, row).Value = CInt(Val(grid(c, row).Value)) + If(c <= adds.Length, adds(c - 1), 0)
        Next
        grid(sortCol, row).Style.ForeColor = Color.White
        grid.Refresh()
        grid.Sort(grid.Columns(sortCol), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    ''' <summary>
    ''' Picks a healthy defender of the home side (homeD) or the visitors from the units named in
    ''' units ("DB", "LB", "DL"), weighted by rating + 5 as in awardRunTackle, into sackerid. DBs
    ''' sit 9 apart from 268, LBs 7 apart from 322 and DLs 7 apart from 364, rating at +4.
    ''' </summary>
    Private Function PickDefender(homeD As Boolean, units As String) As String
        Dim r() As String = If(homeD, hraw, vraw)
        Dim names As New List(Of String)
        Dim weights As New List(Of Integer)
        For i As Integer = 0 To 17
            Dim unit As String = {"DB", "LB", "DL"}(i \ 6)
            Dim idx As Integer = If(i < 6, 268 + 9 * i, If(i < 12, 322 + 7 * (i - 6), 364 + 7 * (i - 12)))
            If units.Contains(unit) And Not IsInjured(If(homeD, "h", "v") & unit & (i Mod 6 + 1)) And r(idx) <> "" Then
                names.Add(r(idx))
                weights.Add(Math.Max(CInt(Val(r(idx + 4))), 0) + 5)
            End If
        Next
        If names.Count = 0 Then Return If(units = "DBLBDL", r(268), PickDefender(homeD, "DBLBDL"))
        Dim roll As Integer = Dice.Next(1, weights.Sum() + 1)
        For i As Integer = 0 To names.Count - 1
            roll = roll - weights(i)
            If roll <= 0 Then Return names(i)
        Next
        Return names(0)
    End Function

    ' The injury flags are Module1 fields named side, unit, slot and "injured" (vDB1injured).
    Private Function IsInjured(slot As String) As Boolean
        Return CBool(ModField(slot & "injured").GetValue(Nothing))
    End Function

    ' Marks the named player of side "v" or "h" hurt and lowers that unit's active count, or with
    ' hurt False puts a returning player back and raises it.
    Private Sub MarkInjured(side As String, name As String, Optional hurt As Boolean = True)
        Dim r() As String = If(side = "v", vraw, hraw)
        For Each u As String In {"QB,28,8,4", "RB,60,11,5", "WR,115,11,8", "OL,469,5,8", "DB,268,9,6", "LB,322,7,6", "DL,364,7,6"}
            Dim p() As String = u.Split(","c)
            For k As Integer = 0 To CInt(p(3)) - 1
                If r(CInt(p(1)) + k * CInt(p(2))) = name And IsInjured(side & p(0) & (k + 1)) <> hurt Then
                    ModField(side & p(0) & (k + 1) & "injured").SetValue(Nothing, hurt)
                    Dim active As Reflection.FieldInfo = ModField(side & p(0) & "active")
                    active.SetValue(Nothing, CInt(active.GetValue(Nothing)) + If(hurt, -1, 1))
                    Exit Sub
                End If
            Next
        Next
    End Sub

    Sub awardPassTackle()
        ' Short catches are stopped by linebackers or backs, deep ones by the backs.
        sackerid = PickDefender(vposssb.Visible, If(caughtat < 10, "LBDB", "DB"))
        StatRow(If(vposssb.Visible = True, hDefense, vDefense), 1, sackerid, 1)
        If Dice.Next(1, 3) = 2 Then tackleris = "by " + sackerid + " " Else tackleris = ""
    End Sub

    Sub VTFL()
        ' The visitors' ball carrier is dropped behind the line by the home front.
        sackerid = PickDefender(True, "DLLB")
        StatRow(hDefense, 1, sackerid, 1, 0, 1)
    End Sub

    Sub HTFL()
        sackerid = PickDefender(False, "DLLB")
        StatRow(vDefense, 1, sackerid, 1, 0, 1)
    End Sub

    Sub SackerIdentify()
        ' The sack goes to a lineman or linebacker, or a back as well on a blitz.
        sackerid = PickDefender(vposssb.Visible, If(defenseeffect = 5, "DLLBDB", "DLLB"))
        StatRow(If(vposssb.Visible = True, hDefense, vDefense), 1, sackerid, 1, 0, 0, 1)
    End Sub

    Sub RunstatsUPDATE()
        ' One carry for ballcarrier with Runyards, a touchdown when the try is set up and a lost
        ' fumble when Fumblecheck is set.
        StatRow(If(vposssb.Visible = True, vRBData, hRBdata), 1, ballcarrier, 1, Runyards, If(xpallow = 1, 1, 0), Fumblecheck)
    End Sub

    ' Completion stats for a catch that ends in a fumble: passer and receiver, and the ball moved.
    Private Sub FumbledCatch()
        StatRow(If(vposssb.Visible = True, vQBData, hQBdata), 2, passer, 1, 1, receiveryards)
        StatRow(If(vposssb.Visible = True, vWRdata, hWRData), 1, receivername, 1, receiveryards)
        If vposssb.Visible = True Then yardline = yardline + receiveryards Else yardline = yardline - receiveryards
        Runyards = receiveryards
        ballcarrier = receivername
    End Sub

    Sub WRfumRETAINEDaction()
        FumbledCatch()
        Timer3.Interval = speeed * 2
        Clock()
        receiverfumbleretain()
        soundwhistle()
        If vposssb.Visible = True Then
            pbp.Text = "The " & vraw(0) & " recover the fumble.  " & fumbleretainer & " came out of the pile with it."
        Else
            pbp.Text = "The " & hraw(0) & " recover the fumble.  " & fumbleretainer & " came out of the pile with it."
        End If
        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " pass to " & receivername & " for " & receiveryards & " yards, fumble retained by " & fumbleretainer & " (vs " & Dchoice & ")")
        Gamesummary.Refresh()
        Yardlinetoballon()
        check1Dor4D = True
    End Sub

    Sub WRfumLOSTaction()
        FumbledCatch()
        LostFumble("pass", passer & " pass to " & receivername & " for " & receiveryards & " yards")
    End Sub

    Sub RunfumLOSTaction()
        Fumblecheck = 1
        RunstatsUPDATE()
        LostFumble("run", ballcarrier & " " & runORscramble & " for " & Runyards & " yards")
    End Sub

    ' The defense falls on the ball, or picks it up and runs (Fumblereturnstart, ending in
    ' FumbleReturnEnd), as in SackFumLost.
    Private Sub LostFumble(referrer As String, play As String)
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        If pickupchance = True Then fumbleReturnRoll = Dice.Next(1, 101) Else fumbleReturnRoll = 0
        If fumbleReturnRoll < 76 Then
            If referrer = "run" Then fumblelostRUNretain() Else fumblelostPASSretain()
            If vposssb.Visible = True Then
                pbp.Text = "The " & hraw(0) & " recover the fumble! " & fumbleretainer & "!  That's a turnover!"
                soundcheer()
            Else
                pbp.Text = "The " & vraw(0) & " recover the fumble! " & fumbleretainer & "!  That's a turnover!"
                soundboo()
            End If
            pbp.Refresh()
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & play & ", fumble lost to " & fumbleretainer & " (vs " & Dchoice & ")")
            Gamesummary.Refresh()
            Turnover(vposssb.Visible, False, "")
        Else
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & play & ", fumble lost")
            Gamesummary.Refresh()
            fumbleReferrer = referrer
            Fumblereturnstart()
        End If
    End Sub

    Sub FumbleReturnEnd()
        ' Fumblereturnstart has already given the ball to the recovering side, so the side now
        ' shown is the one running the ball back.
        Dim vRecovered As Boolean = vposssb.Visible
        If vRecovered Then yardline = yardline + fumblereturndistance Else yardline = yardline - fumblereturndistance
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        If vRecovered And yardline >= 100 Or Not vRecovered And yardline <= 0 Then
            Soundscore()
            pbp.Text = fumblereturner & " takes it all the way for the TOUCHDOWN!"
            StatRow(If(vRecovered, vDefense, hDefense), 1, fumblereturner, 0, 0, 0, 0, 1)
            Gamesummary.AppendText(Environment.NewLine & "Fumble returned " & fumblereturndistance & " yards by " & fumblereturner & " for TD")
            Turnover(Not vRecovered, True, fumblereturner & " " & fumblereturndistance & " yd Fumble Return")
        Else
            soundtackle()
            pbp.Text = fumblereturner & " is brought down after a return of " & fumblereturndistance & " yards."
            Gamesummary.AppendText(Environment.NewLine & "Fumble returned " & fumblereturndistance & " yards by " & fumblereturner)
            Turnover(Not vRecovered, False, "")
        End If
        pbp.Refresh()
        Gamesummary.Refresh()
    End Sub

    ''' <summary>
    ''' Finishes an injury to the ball carrier (or the lineman injuredOLman named in ballcarrier):
    ''' a late-game timeout charge, the report from PostInjury, the player marked hurt, and the
    ''' play goes on to the down check.
    ''' </summary>
    Sub Runner_hurtEND()
        HurtReport(vposssb.Visible, ballcarrier)
        check1Dor4D = True
    End Sub

    Sub Defenderhurt1action()
        soundwhistles()
        injured_name = PickDefender(vposssb.Visible, "DBLBDL")
        If vposssb.Visible = True Then
            pbp.Text = injured_name & " is down on the field for " & hraw(465) & ". This doesn't look good."
        Else
            pbp.Text = injured_name & " is down on the field for " & vraw(465) & ". This doesn't look good."
        End If
        pbp.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        D_hurtEND = True
    End Sub

    Sub D_hurtENDaction()
        HurtReport(Not vposssb.Visible, injured_name)
        check1Dor4D = True
    End Sub

    ' The report shared by the injury endings, as kickerhurtExecute gives it for a kicker.
    Private Sub HurtReport(vHurt As Boolean, name As String)
        hurtTeam = If(vHurt, vraw(27), hraw(27))
        If injuryTOpenalty = True Then
            injuryTOpenalty = False
            If (qtr = 2 Or qtr > 3) And (Time = "2:00" Or Time = "1:30" Or Time = "1:00" Or Time = "0:30") Then
                If vHurt And vTOL > 0 Then
                    vTOL = vTOL - 1
                    vTOLsb.Text = vTOL
                ElseIf Not vHurt And hTOL > 0 Then
                    hTOL = hTOL - 1
                    hTOLsb.Text = hTOL
                End If
            End If
        End If
        hurtName = name
        PostInjuryNews()
        MarkInjured(If(vHurt, "v", "h"), hurtName)
        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " INJURY - " & hurtName & " (" & hurtTeam & ")")
        Gamesummary.Refresh()
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        Clearboxes()
        RecalculateDefenses()
    End Sub

    ''' <summary>
    ''' Walks off a flag: yds against the offense (onOffense) or the defense, cut to half the
    ''' distance to the goal when that is shorter. A foul on the defense gives a first down when
    ''' autoFirst; a foul on the offense adds the yards to the distance and the down is replayed.
    ''' </summary>
    Private Sub WalkOff(onOffense As Boolean, yds As Integer, foul As String, autoFirst As Boolean)
        Dim penV As Boolean = (vposssb.Visible = onOffense)
        ' A flag on the visitors moves the ball toward 0, a flag on the home side toward 100.
        Dim room As Integer = If(penV, yardline, 100 - yardline)
        If yds * 2 > room Then
            yds = room \ 2
            pbp.Text = foul & "! That'll be half the distance to the goal"
        Else
            pbp.Text = foul & "! That's a " & yds & "-yard penalty"
        End If
        If autoFirst Then pbp.Text = pbp.Text & " and an automatic first down!" Else pbp.Text = pbp.Text & ". Replay the down."
        soundwhistle()
        pbp.Refresh()
        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " PENALTY - " & If(penV, vraw(27), hraw(27)) & " " & foul)
        Gamesummary.Refresh()
        If penV Then
            vpens = vpens + 1
            vpenyds = vpenyds + yds
            yardline = Math.Max(yardline - yds, 1)
        Else
            hpens = hpens + 1
            hpenyds = hpenyds + yds
            yardline = Math.Min(yardline + yds, 99)
        End If
        Yardlinetoballon()
        If autoFirst Then
            Down = 1
            downsb.Text = Down
            If vposssb.Visible = True Then Vis1stand10orG() Else Home1stand10orG()
        Else
            ' Goal to go (-1) stays goal to go.
            If Distance <> -1 Then Distance = Distance + If(onOffense, yds, -yds)
            If Distancesb.Text <> "G" Then Distancesb.Text = Distance
        End If
        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
        nextPlayQBpicker = True
    End Sub

    Sub Personal_foulACTION()
        ' The run stands; 15 yards are added from where it ended.
        WalkOff(False, 15, "Personal foul on the defense", True)
    End Sub

    Sub Hold_ACTION()
        ' The run is taken back (spot and stats) and 10 yards are marked off from the line.
        If vposssb.Visible = True Then yardline = yardline - Runyards Else yardline = yardline + Runyards
        StatRow(If(vposssb.Visible = True, vRBData, hRBdata), 1, ballcarrier, -1, -Runyards)
        soundvhold()
        WalkOff(True, 10, "Holding on the offense", False)
    End Sub

    Sub OPASSpenaction()
        ' The catch does not count; 10 yards from the line of scrimmage.
        WalkOff(True, 10, "Offensive pass interference", False)
    End Sub

    Sub DPASSpenaction()
        ' The catch does not count; 15 yards from the line of scrimmage.
        WalkOff(False, 15, "Roughness on the defense", True)
    End Sub

    Sub Vcpupasscoaching()
        CpuPassCall(vcpuspecplaystyle)
    End Sub

    Sub Hcpupasscoaching()
        CpuPassCall(hcpuspecplaystyle)
    End Sub

    ' The CPU's pass call: the play style from Vocoaching/Hocoaching picks the depth (SHORT the
    ' quick passes and screen, NORMAL the mid routes, LONG the deep ones, HAIL MARY the last
    ' item); anything else any of the first nine. Play action comes on early downs now and then.
    Private Sub CpuPassCall(style As String)
        Select Case style
            Case "SHORT"
                Passtype.SelectedIndex = Dice.Next(0, 3)
            Case "NORMAL"
                Passtype.SelectedIndex = Dice.Next(3, 6)
            Case "LONG"
                Passtype.SelectedIndex = Dice.Next(6, 9)
            Case "HAIL MARY"
                Passtype.SelectedIndex = 9
            Case Else
                Passtype.SelectedIndex = Dice.Next(0, 9)
        End Select
        Playaction.Checked = (Down < 3 And Passtype.SelectedIndex > 2 And Dice.Next(1, 5) = 1)
        Passit_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Readies the next snap: a human offense sees its QB box (VQBpicker/HQBpicker then bring up
    ''' the defense call), a CPU offense first weighs a timeout or spike while the clock runs.
    ''' </summary>
    Sub DisplayQBdeclare()
        downsb.Text = Down
        If (vposssb.Visible And vocontrol Or hposssb.Visible And hocontrol) And clockRunning And Not nextdisplay Then
            ' With the clock running a human offense may stop it first: NEXT PLAY, a timeout
            ' while it has one left, or a spike.
            nextdisplay = True
            NEXTPLAY.Visible = True
            NEXTPLAY.Enabled = True
            VTIMEOUT.Visible = vposssb.Visible And vTOL > 0
            HTIMEOUT.Visible = hposssb.Visible And hTOL > 0
            VTIMEOUT.Enabled = True
            HTIMEOUT.Enabled = True
            SPIKE.Visible = True
            SPIKE.Enabled = True
            Timer3.Stop()
            Exit Sub
        End If
        If vposssb.Visible = True Then
            If vocontrol = True Then
                vQBComboBox1.Visible = True
                VQBpicker()
            ElseIf clockRunning Then
                Vcpuotimespike()
            Else
                VQBpicker()
            End If
        Else
            If hocontrol = True Then
                hQBCombobox1.Visible = True
                HQBpicker()
            ElseIf clockRunning Then
                Hcpuotimespike()
            Else
                HQBpicker()
            End If
        End If
    End Sub

    Sub DisplayQBdeclareTO()
        ' As DisplayQBdeclare, but a human defense with timeouts left gets the prompt that also
        ' offers key 7 for a timeout.
        If vposssb.Visible = True And hdcontrol = True And hTOL > 0 Then
            promptstatus = "htimeout"
        ElseIf hposssb.Visible = True And vdcontrol = True And vTOL > 0 Then
            promptstatus = "vtimeout"
        Else
            DisplayQBdeclare()
            Exit Sub
        End If
        downsb.Text = Down
        If vposssb.Visible = True Then vQBComboBox1.Visible = vocontrol Else hQBCombobox1.Visible = hocontrol
        If vposssb.Visible = True Then QBlist(vQBComboBox1, vraw, {vQB1injured, vQB2injured, vQB3injured, vQB4injured}) Else QBlist(hQBCombobox1, hraw, {hQB1injured, hQB2injured, hQB3injured, hQB4injured})
        KBtimeout.Visible = True
        Timer3.Stop()
    End Sub

    Sub VQBpicker()
        ' The visitors have the ball: the QB box lists the healthy QBs (an injured choice falls
        ' back to the starter), then the home defense is called, by the CPU or by keys 1-6.
        QBlist(vQBComboBox1, vraw, {vQB1injured, vQB2injured, vQB3injured, vQB4injured})
        If hdcontrol = True Then
            Defenseselect.Visible = True
            Timer3.Stop()
        Else
            slowtheCPU = True
            Timer3.Start()
        End If
    End Sub

    Sub HQBpicker()
        QBlist(hQBCombobox1, hraw, {hQB1injured, hQB2injured, hQB3injured, hQB4injured})
        If vdcontrol = True Then
            Defenseselect.Visible = True
            Timer3.Stop()
        Else
            slowtheCPU = True
            Timer3.Start()
        End If
    End Sub

    ''' <summary>
    ''' Lists the side's healthy QBs (28, 36, 44, 52) and keeps the one chosen, else the starter
    ''' (entry 410), else the first listed; the carrier list's QB follows.
    ''' </summary>
    Sub QBlist(box As ComboBox, raw() As String, hurt() As Boolean)
        Dim chosen As Object = If(box.SelectedItem, raw(410))
        box.Items.Clear()
        For q As Integer = 0 To 3
            If Not hurt(q) And Len(raw(28 + 8 * q)) > 1 Then box.Items.Add(raw(28 + 8 * q))
        Next
        If box.Items.Contains(chosen) Then box.SelectedItem = chosen Else If box.Items.Count > 0 Then box.SelectedIndex = 0
        ' The carrier list holds one QB (entry 410 at the load): the one now under centre.
        Dim rb As ComboBox = If(box Is vQBComboBox1, vRBComboBox1, hRBComboBox1)
        For i As Integer = 0 To rb.Items.Count - 1
            If Array.IndexOf({raw(28), raw(36), raw(44), raw(52)}, rb.Items(i)) >= 0 And box.SelectedIndex >= 0 Then rb.Items(i) = box.SelectedItem
        Next
    End Sub

    Private Sub RBComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles hRBComboBox1.SelectedIndexChanged, vRBComboBox1.SelectedIndexChanged
        ' The carrier lists hold a divider line (starting with "-") between backs and receivers;
        ' picking it moves on to the next name.
        Dim box As ComboBox = sender
        If box.SelectedIndex >= 0 AndAlso CStr(box.SelectedItem).StartsWith("-") AndAlso box.SelectedIndex < box.Items.Count - 1 Then box.SelectedIndex = box.SelectedIndex + 1
    End Sub

    Private Sub playerchooser_MouseMove(sender As Object, e As MouseEventArgs) Handles playerchooser.MouseMove
        ' The punter's tip: name and kicking long from his kicker slot (9 apart from 223).
        Dim r() As String = If(vposssb.Visible = True, vraw, hraw)
        Dim tip As String = ""
        For s As Integer = 223 To 259 Step 9
            If r(s) = playerchooser.SelectedItem Then tip = playerchooser.SelectedItem & " - Estimated long of " & r(s + 5) & " yards - " & r(s + 7)
        Next
        ToolTip1.SetToolTip(playerchooser, tip)
    End Sub

End Class
