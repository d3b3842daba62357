Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one click of the run button. Exactly one branch fires per click, in this
    ''' priority: fourth-down callout, wildcat announcement, home crowd noise, random presnap
    ''' penalty, quarterback audible, and finally the run itself. Every branch except the run
    ''' only sets text and flags and leaves Timer3 to carry on.
    ''' </summary>
    Private Sub Vr1_Click(sender As Object, e As EventArgs) Handles vr1.Click

        ' Every click shows Defensivechoice and copies its current text into Dchoice before any
        ' branch is chosen. Announcement, penalty and audible clicks therefore refresh Dchoice
        ' too, not only the run.
        Defensivechoice.Visible = True
        Dchoice = Defensivechoice.Text
        ' Hiding vr1 stops a second click from starting another play while Timer3 is running.
        vr1.Visible = False

        ' A one-character yard line is padded to two characters. Midfield gets its own padding
        ' because priorside is empty there.
        prioryardline = ballOnsb.Text

        ' Worked example: "7" becomes "7 " and "50" becomes "50" followed by three spaces. Any
        ' other text, such as "35" or an empty string, is kept as read because neither test
        ' matches it.
        If prioryardline.Length = 1 Then
            prioryardline = prioryardline & " "
        ElseIf prioryardline = "50" Then
            prioryardline = "50   "
        End If

        ' Below 50 the side label comes from the visiting data and above 50 from the home
        ' data. Exactly 50 has no side.
        If yardline < 50 Then
            ' The side label is chosen from yardline, which is a separate value from the text just
            ' copied into prioryardline, and nothing here checks that the two agree. Example:
            ' yardline 30 reads vraw(27), 70 reads hraw(27), and 50 leaves priorside empty.
            priorside = vraw(27)
        ElseIf yardline > 50 Then
            priorside = hraw(27)
        Else
            priorside = ""
        End If

        ' These four controls are hidden on every click, whatever branch follows, and this handler
        ' never shows them again. Runtype keeps its selection while hidden, and the run branch
        ' still reads it below.
        Runtype.Visible = False
        BACK.Visible = False
        OutofBounds.Visible = False
        Inbounds.Visible = False

        Dim Stop1, Go1 As Integer
        ' Dice.Next excludes its upper bound: Stop1 is 1 to 100 and Go1 is -1 or 0.
        Stop1 = Dice.Next(1, 101)
        ' Go1 only matters for quarterback keepers. With Go1 = -1, an inside, outside or rollout
        ' keeper becomes the "back to pass" line and QBwillRUN. With 0, the keeper wording is used
        ' instead.
        Go1 = Dice.Next(-1, 1)

        ' Default pacing is twice speeed, and most branches below overwrite it. The timer is
        ' enabled here so it runs whichever branch is taken.
        Timer3.Interval = speeed * 2
        Timer3.Enabled = True

        ' Both running-back lists are hidden up front for every branch. The run branch still reads
        ' their SelectedItem and Items afterwards, which hiding leaves in place.
        vRBComboBox1.Visible = False
        hRBComboBox1.Visible = False
        ' referringButton records the run button as the origin of whatever Timer3 does next. The
        ' crowd noise branch assigns the same value again.
        referringButton = "run"
        ' crowdrv is drawn on every click, though it is only compared when the fourth-down,
        ' wildcat and crowd noise branches do not fire.
        Dim crowdrv As Integer = Dice.Next(1, 101)

        ' playDec is the percent chance of a presnap penalty, since crowdrv is 1 to 100 and
        ' the penalty fires when crowdrv <= playDec. With vraw(464)=10, hraw(464)=5 and
        ' crowdnoisepen=2, playDec is 4+2+2 = 8, an 8% chance.
        Dim playDec As Decimal = (CDec(vraw(464)) / 2.5) + (CDec(hraw(464)) / 2.5) + crowdnoisepen

        ' Only the exact text "OFF" disables the penalty branch, and any other text in PenaltyBOX
        ' leaves playDec as computed. With playDec at -5, control passes straight to the audible
        ' check or the run.
        If TeamSelect.PenaltyBOX.Text = "OFF" Then
            ' crowdrv is at least 1, so -5 shuts out the presnap penalty branch whenever
            ' penalties are switched off.
            playDec = -5
        End If

        ' The fourth-down announcement is cleared as soon as it shows, so it appears once per
        ' callout. It waits while an audible is pending.
        If fourthdowncallout = True And Not midAudible = True Then
            fourthdowncallout = False
            pbp.Text = "The offense is staying on the field for fourth down!"
            ' soundcheer plays alongside the text. No snap sound is played, because no play is
            ' described on this click.
            soundcheer()
            ' At a speeed of 1990 the pause is 2.5 times (4975 ms). Any other speed gets 3
            ' times.
            If speeed = 1990 Then
                ' A speeed of 1990 gives exactly 4975 ms, so CInt has nothing to round here. The
                ' other branch multiplies by 3, so for example 1500 gives 4500 ms.
                Timer3.Interval = CInt(speeed * 2.5)
            Else
                Timer3.Interval = speeed * 3
            End If
            ' fourthcalledout is only set, never cleared, in this handler, while fourthdowncallout
            ' has just been cleared. The two flags therefore differ after this click.
            fourthcalledout = True
            ' Timer3 was already enabled above, so Start leaves it running. The Interval just
            ' assigned decides when it next ticks.
            Timer3.Start()
        ElseIf announceWildcat = True And Not midAudible = True Then
            ' Unlike the fourth-down branch, the wildcat pause is 2.5 times speeed at every speed.
            ' 1990 gives 4975 ms, and an odd speeed such as 1001 gives 2502.5, which CInt stores
            ' as 2502.
            Timer3.Interval = CInt(speeed * 2.5)
            Timer3.Start()
            ' Throughout the handler, vposssb being visible selects the visiting side's lists and
            ' data; otherwise the home side's are used.
            If vposssb.Visible = True Then
                ' If no quarterback is selected, SelectedItem is Nothing and the & operator treats
                ' it as an empty string, so the line starts with " is in the wildcat".
                pbp.Text = (vQBComboBox1.SelectedItem & " is in the wildcat...")
            Else
                pbp.Text = (hQBCombobox1.SelectedItem & " is in the wildcat...")
            End If
            ' announceWildcat is cleared so the announcement shows once. postRunwildcat is left
            ' set for other code and is neither read nor cleared in this handler.
            announceWildcat = False
            postRunwildcat = True
        ElseIf crowdnoise = True And midAudible = False And vposssb.Visible = True And Down > 2 And neutralgamesite <> 1 And (CrowdCount > 60000 Or (CrowdCount >= 30000 And CInt(PercAttendance) >= 90)) And (vscore + 36 > hscore) And (hscore + 15 > vscore) Then
            ' The very short interval hands control back to the timer almost at once. With
            ' speeed 1990 it is 199 ms.
            Timer3.Interval = speeed * 0.1
            ' Crowd noise needs all of these: no audible pending, the visiting side on offense,
            ' Down above 2, a non-neutral site, and either more than 60000 fans or at least 30000
            ' with attendance rounding to 90 or more. The score tests let the home side lead by up
            ' to 35 or trail by up to 14. With vscore 21 and hscore 7, 57 > 7 and 22 > 21 both
            ' hold.
            crowdnoiseaction = True
            referringButton = "run"
            ' Clearing crowdnoise blocks this branch on later clicks until the penalty branch or a
            ' completed run sets it back to True.
            crowdnoise = False
        ElseIf crowdrv <= playDec And midAudible = False Then
            ' Re-arms crowd noise after a random presnap penalty.
            crowdnoise = True
            ' This is the same short hand-off as crowd noise, 199 ms at speeed 1990. This branch
            ' sets no text in pbp.
            Timer3.Interval = speeed * 0.1
            ' Worked example: with playDec 8, a crowdrv of 1 to 8 lands here and 9 to 100 moves on
            ' to the audible check. playDec is a Decimal and can be fractional; at 7.2, only 1 to
            ' 7 qualify.
            presnapPENALTY = True
            vRBComboBox1.Visible = False
            hRBComboBox1.Visible = False
        Else
            Dim audWild As Integer = Dice.Next(1, 11)

            ' audWild is 1 to 10 and only 2 triggers, so an eligible snap has a 10% audible
            ' chance. It is only eligible with audibles on, on first or second down, with more
            ' than 4 game minutes, and with no audible already pending.
            If TeamSelect.allowAuds.Text = "ON" And audWild = 2 And Down < 3 And gameMinutes > 4 And midAudible = False Then
                ' audWildTo values 1 to 5 each get their own line; 6 to 10 share the last one,
                ' so that phrasing shows half the time.
                Dim audWildTo As Integer = Dice.Next(1, 11)
                Dim audStart As String = ""

                ' The name comes from the quarterback list of the side with the ball. With no
                ' selection it is Nothing and concatenates into the lines below as an empty
                ' string.
                If vposssb.Visible = True Then
                    audStart = vQBComboBox1.SelectedItem
                Else
                    audStart = hQBCombobox1.SelectedItem
                End If

                ' soundaudible plays before the text is chosen and repainted just below.
                soundaudible()
                Select Case audWildTo
                    Case 1
                        pbp.Text = "Now it looks like " & audStart & " is changing the play call at the line..."
                    Case 2
                        pbp.Text = audStart & " thinks he sees something, and is calling an audible at the line..."
                    Case 3
                        pbp.Text = "Now it looks like " & audStart & " is calling an audible at the line..."
                    Case 4
                        pbp.Text = audStart & " is changing the play call at the line of scrimmage..."
                    Case 5
                        pbp.Text = audStart & " is changing the play and calling an audible at the line..."
                    Case Else
                        pbp.Text = "Now " & audStart & " checks out the defense and changes the play call at the line..."
                End Select
                ' Refresh repaints the audible text at once, before the handler returns.
                pbp.Refresh()
                ' Setting midAudible makes the next click skip every announcement, penalty and
                ' audible test and go straight to the run. EvaluateAudible is left for other code
                ' and is not read here.
                midAudible = True
                EvaluateAudible = True
                ' An audible holds the text longer: 3 times at speeed 1990 (5970 ms),
                ' otherwise 4 times.
                If speeed = 1990 Then
                    Timer3.Interval = speeed * 3
                Else
                    Timer3.Interval = speeed * 4
                End If
                ' Start follows the interval choice, so a speeed of 1500 holds the audible line
                ' for 6000 ms before the timer ticks.
                Timer3.Start()
            Else
                ' Every earlier branch requires midAudible to be clear. A click made while an
                ' audible is pending therefore always falls through to this run, and the flag
                ' is cleared here.
                midAudible = False
                ' rolling5count is only the loop index for the recount below.
                Dim rolling5count As Integer

                ' Five-play window for the team with the ball: drop the oldest call, append
                ' "R", then recount. Empty or other entries count as neither, so runs plus
                ' passes can be under 5 early in a game. The shared counters describe only the
                ' side now in possession.
                If vposssb.Visible = True Then
                    ' Worked example: ["P","R","P","P","R"] shifts to ["R","P","P","R","R"],
                    ' giving rolling5runcount 3 and rolling5passcount 2. The array must hold
                    ' indexes 0 to 4.
                    rolling5v(0) = rolling5v(1)
                    rolling5v(1) = rolling5v(2)
                    rolling5v(2) = rolling5v(3)
                    rolling5v(3) = rolling5v(4)
                    rolling5v(4) = "R"
                    ' Both counters are zeroed before the loop, so they are recounted from the
                    ' array rather than added to from the previous play.
                    rolling5passcount = 0
                    rolling5runcount = 0
                    For rolling5count = 0 To 4
                        If rolling5v(rolling5count) = "R" Then
                            rolling5runcount += 1
                        ElseIf rolling5v(rolling5count) = "P" Then
                            rolling5passcount += 1
                        End If
                    Next
                Else
                    ' This is the same shift and recount on rolling5h when the home side has the
                    ' ball. rolling5v is left untouched on such a play, so each side's window
                    ' moves only on that side's plays handled here.
                    rolling5h(0) = rolling5h(1)
                    rolling5h(1) = rolling5h(2)
                    rolling5h(2) = rolling5h(3)
                    rolling5h(3) = rolling5h(4)
                    rolling5h(4) = "R"
                    rolling5passcount = 0
                    rolling5runcount = 0
                    For rolling5count = 0 To 4
                        If rolling5h(rolling5count) = "R" Then
                            rolling5runcount += 1
                        ElseIf rolling5h(rolling5count) = "P" Then
                            rolling5passcount += 1
                        End If
                    Next
                End If


                ' QBranner carries the quarterback's name into the handoff, jet sweep and
                ' end-around lines below.
                Dim QBranner As String
                ' Re-arms crowd noise and resets the extra penalty percentage, so the next
                ' snap's penalty chance comes from the roster values alone.
                crowdnoise = True
                crowdnoisepen = 0
                ' playcall (1 to 10) only chooses which description is shown.
                playcall = Dice.Next(1, 11)
                QBranner = ""
                ' hiFumble is cleared on every run, so only this carrier's checks below can set
                ' it.
                hiFumble = False

                If vposssb.Visible = True Then
                    QBranner = vQBComboBox1.SelectedItem
                    ' ballcarrier is set from the running-back list of the side with the ball. The
                    ' reverse path below may replace it with another name.
                    ballcarrier = vRBComboBox1.SelectedItem
                    vRBComboBox1.Visible = False
                    ' A quarterback carrying the ball sets hiFumble whatever his roster value,
                    ' and qbkeeper switches every description below to keeper wording.
                    If ballcarrier = vQBComboBox1.SelectedItem Then
                        ' In each run type below, qbkeeper chooses between the keeper wording,
                        ' which includes the possible "back to pass" line, and the handoff
                        ' wording.
                        qbkeeper = 1
                        hiFumble = True
                    Else
                        qbkeeper = 0
                    End If
                    ' Roster slots are 11 entries apart, starting at index 60, for 13 players.
                    ' Each slot has the name at +0, a value at +2 whose numbers above 1 set
                    ' hiFumble, and the running style at +3. The first matching name wins. A
                    ' carrier not found in any slot gets "balanced", which matches no style
                    ' case below and gets the plain wording.
                    If ballcarrier = vraw(60) Then
                        ' Worked example: if the carrier matches vraw(71), the second slot, his
                        ' style is vraw(74) and vraw(73) is tested. A value of "2" sets hiFumble,
                        ' while "1" or "0" does not. CInt raises an InvalidCastException when the
                        ' value text is not numeric.
                        runnerStyle = vraw(63)
                        If CInt(vraw(62)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(71) Then
                        runnerStyle = vraw(74)
                        If CInt(vraw(73)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(82) Then
                        runnerStyle = vraw(85)
                        If CInt(vraw(84)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(93) Then
                        runnerStyle = vraw(96)
                        If CInt(vraw(95)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(104) Then
                        ' This is the fifth slot: 60 + 4 × 11 = 104 for the name, 106 for the
                        ' value and 107 for the style.
                        runnerStyle = vraw(107)
                        If CInt(vraw(106)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(115) Then
                        runnerStyle = vraw(118)
                        If CInt(vraw(117)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(126) Then
                        runnerStyle = vraw(129)
                        If CInt(vraw(128)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(137) Then
                        runnerStyle = vraw(140)
                        If CInt(vraw(139)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(148) Then
                        runnerStyle = vraw(151)
                        If CInt(vraw(150)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(159) Then
                        runnerStyle = vraw(162)
                        If CInt(vraw(161)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(170) Then
                        runnerStyle = vraw(173)
                        If CInt(vraw(172)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(181) Then
                        runnerStyle = vraw(184)
                        If CInt(vraw(183)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = vraw(192) Then
                        runnerStyle = vraw(195)
                        If CInt(vraw(194)) > 1 Then hiFumble = True
                    Else
                        runnerStyle = "balanced"
                    End If
                Else
                    QBranner = hQBCombobox1.SelectedItem
                    ' The home side mirrors the visiting side, with QBranner, ballcarrier and the
                    ' keeper test all taken from the home lists.
                    ballcarrier = hRBComboBox1.SelectedItem
                    hRBComboBox1.Visible = False
                    ' A home quarterback carrying the ball sets qbkeeper to 1 and sets hiFumble,
                    ' exactly as for the visiting side.
                    If ballcarrier = hQBCombobox1.SelectedItem Then
                        qbkeeper = 1
                        hiFumble = True
                    Else
                        qbkeeper = 0
                    End If
                    ' Same roster lookup as the visiting side, read from hraw.
                    If ballcarrier = hraw(60) Then
                        runnerStyle = hraw(63)
                        If CInt(hraw(62)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(71) Then
                        runnerStyle = hraw(74)
                        If CInt(hraw(73)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(82) Then
                        runnerStyle = hraw(85)
                        If CInt(hraw(84)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(93) Then
                        runnerStyle = hraw(96)
                        If CInt(hraw(95)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(104) Then
                        runnerStyle = hraw(107)
                        If CInt(hraw(106)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(115) Then
                        runnerStyle = hraw(118)
                        If CInt(hraw(117)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(126) Then
                        runnerStyle = hraw(129)
                        If CInt(hraw(128)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(137) Then
                        runnerStyle = hraw(140)
                        If CInt(hraw(139)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(148) Then
                        runnerStyle = hraw(151)
                        If CInt(hraw(150)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(159) Then
                        runnerStyle = hraw(162)
                        If CInt(hraw(161)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(170) Then
                        runnerStyle = hraw(173)
                        If CInt(hraw(172)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(181) Then
                        runnerStyle = hraw(184)
                        If CInt(hraw(183)) > 1 Then hiFumble = True
                    ElseIf ballcarrier = hraw(192) Then
                        runnerStyle = hraw(195)
                        If CInt(hraw(194)) > 1 Then hiFumble = True
                    Else
                        runnerStyle = "balanced"
                    End If
                End If

                ' Cleared on every run so that ReverseTime below reflects only this play's
                ' reverse.
                reverserunner = ""
                ' Index 0 is the inside run. Index 1 is the outside run or end around. Index 2
                ' is the rollout, toss or reverse. Index 3 is the line plunge or sneak.
                Select Case Runtype.SelectedIndex

                    ' Index 0 has four outcomes, checked in order. A keeper with Go1 = -1 shows
                    ' the pass drop, and any other keeper gets keeper wording. Otherwise a list
                    ' holding "Jet Sweep" anywhere gets jet-sweep wording, and any other list gets
                    ' a handoff.
                    Case 0
                        If qbkeeper = 1 And Go1 = -1 Then
                            ' This line and soundsnappass cover the half of keepers where Go1 is
                            ' -1, and QBwillRUN is then set at the end. The same pair opens the
                            ' outside and rollout cases.
                            pbp.Text = (ballcarrier & " is back to pass...")
                            soundsnappass()
                        ElseIf qbkeeper = 1 Then
                            ' soundsnap plays only once the keeper is known not to be dropping
                            ' back to pass.
                            soundsnap()
                            ' Keeper lines never consult runnerStyle; only playcall 1 and 9 check
                            ' the weather.
                            Select Case playcall
                                Case 1
                                    ' The snow test (beyond ±6) must come before the rain or
                                    ' mud test (beyond ±5), or snow would be reported as rain.
                                    ' For whole numbers the rain or mud band is only 6 and -6.
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " will keep it and run it through the snow up the middle...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " will keep it and run it through the mud up the middle...")
                                    Else
                                        pbp.Text = (ballcarrier & " will keep it and run it up the middle...")
                                    End If
                                Case 2
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who goes up the middle...")
                                Case 3
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who takes it up the middle...")
                                Case 4
                                    pbp.Text = (ballcarrier & " will keep it and run it up the middle...")
                                Case 5
                                    pbp.Text = (ballcarrier & " will keep it and try to find space inside...")
                                Case 6
                                    pbp.Text = ("It's a designed run for " & ballcarrier & " up the middle...")
                                Case 7
                                    pbp.Text = (ballcarrier & " will keep it himself, heading up the middle...")
                                Case 8
                                    pbp.Text = (ballcarrier & " will keep it himself on a running play...")
                                Case 9
                                    ' This is the same weather test, with the middle band worded
                                    ' as rain. weathernumber -7 gives the snow line, 6 gives rain,
                                    ' and 0 gives the plain line.
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = ("It's a designed run through the snow for " & ballcarrier & "...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = ("It's a designed run through the rain for " & ballcarrier & "...")
                                    Else
                                        pbp.Text = ("It's a designed run for " & ballcarrier & "...")
                                    End If
                                Case 10
                                    pbp.Text = ("It's a designed run for " & ballcarrier & " up the middle...")
                            End Select
                        ElseIf Runtype.Items.Contains("Jet Sweep") Then
                            ' This path is taken whenever "Jet Sweep" is one of the list's items,
                            ' whichever item is selected. With index 0 selected, the carrier is
                            ' then described on a jet sweep rather than a handoff.
                            soundsnap()
                            Select Case playcall
                                ' Each pair of playcall values shows with a 20 percent chance; for
                                ' example, 3 or 4 gives the sweep to the left.
                                Case 1 To 2
                                    ' There is no "Vertical" case here, so a Vertical or balanced
                                    ' carrier gets the plain line in Case Else.
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = (QBranner & " gives it to the nimble " & ballcarrier & " on the jet sweep...")
                                        Case "Power"
                                            pbp.Text = (QBranner & " gives it to the big guy--" & ballcarrier & " on the jet sweep...")
                                        Case "Speed"
                                            pbp.Text = (QBranner & " gives it to the speedy " & ballcarrier & " on the jet sweep...")
                                        Case Else
                                            pbp.Text = (QBranner & " gives it to " & ballcarrier & " on the jet sweep...")
                                    End Select
                                Case 3 To 4
                                    pbp.Text = ("They'll run the jet sweep to " & ballcarrier & ", running left...")
                                Case 5 To 6
                                    pbp.Text = ("They'll run the jet sweep to " & ballcarrier & ", running right...")
                                Case 7 To 8
                                    ' Worked example: weathernumber 6 or -6 gives the wet-field
                                    ' line. 7 or more, or -7 or less, gives the icy one.
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (QBranner & " hands it to the receiver going in motion--" & ballcarrier & "--looking for the edge on this icy field...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (QBranner & " hands it to the receiver going in motion--" & ballcarrier & "--looking for the edge on this wet field...")
                                    Else
                                        pbp.Text = (QBranner & " hands it to the receiver going in motion--" & ballcarrier & "--looking for the edge...")
                                    End If
                                Case 9 To 10
                                    ' This style select includes "Vertical", unlike the one for
                                    ' playcall 1 to 2.
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = (QBranner & " hands it to the wide receiver on a sweep, it's the agile " & ballcarrier & "...")
                                        Case "Vertical"
                                            pbp.Text = (QBranner & " hands it to the big wide receiver on a sweep, it's " & ballcarrier & "...")
                                        Case "Power"
                                            pbp.Text = (QBranner & " hands it to the wide receiver on a sweep, it's big " & ballcarrier & "...")
                                        Case "Speed"
                                            pbp.Text = (QBranner & " hands it to the wide receiver on a sweep, it's " & ballcarrier & ", who has speed...")
                                        Case Else
                                            pbp.Text = (QBranner & " hands it to the wide receiver on a sweep, it's " & ballcarrier & "...")
                                    End Select
                            End Select
                        Else
                            ' Without a keeper or a "Jet Sweep" entry, index 0 is an ordinary
                            ' handoff with ten single-value cases, each shown one time in ten.
                            soundsnap()
                            Select Case playcall
                                Case 1
                                    ' Here only playcall 1 and 10 add weather. The style-based
                                    ' lines for 2, 4 and 7 read runnerStyle from the slot lookup
                                    ' above.
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " gets the carry through the heavy snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " gets the carry through this driving rain...")
                                    Else
                                        pbp.Text = (ballcarrier & " gets the carry...")
                                    End If
                                Case 2
                                    ' Agile, Power and Speed are the only styles with their own
                                    ' lines here. Any other style text, including "balanced" and
                                    ' "Vertical", uses Case Else.
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = ("They give it to the nimble " & ballcarrier & "...")
                                        Case "Power"
                                            pbp.Text = ("They give it to the big guy--" & ballcarrier & "...")
                                        Case "Speed"
                                            pbp.Text = ("They give it to speedy " & ballcarrier & "...")
                                        Case Else
                                            pbp.Text = ("They give it to " & ballcarrier & "...")
                                    End Select
                                Case 3
                                    pbp.Text = ("Handoff to " & ballcarrier & "...")
                                Case 4
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", looking for a hole up the middle...")
                                        Case "Power"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", who powers up the middle...")
                                        Case "Speed"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", looking to slice up the middle...")
                                        Case Else
                                            pbp.Text = ("Handoff to " & ballcarrier & " up the middle...")
                                    End Select
                                Case 5
                                    pbp.Text = ("They give it to " & ballcarrier & ", who takes it up the middle...")
                                Case 6
                                    pbp.Text = ("They hand it to " & ballcarrier & " on the inside give...")
                                Case 7
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = (ballcarrier & " gets the carry up the middle, looking for a hole...")
                                        Case "Power"
                                            pbp.Text = ("Handoff to big " & ballcarrier & ", up the middle...")
                                        Case "Speed"
                                            pbp.Text = ("Speedy " & ballcarrier & " gets the carry up the middle...")
                                        Case Else
                                            pbp.Text = (ballcarrier & " gets the carry up the middle...")
                                    End Select
                                Case 8
                                    pbp.Text = (ballcarrier & " takes the handoff up the middle...")
                                Case 9
                                    pbp.Text = ("Handoff to " & ballcarrier & "...")
                                Case 10
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " takes it on the draw through the ice and snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " takes it on the draw through the mud...")
                                    Else
                                        pbp.Text = (ballcarrier & " takes it on the draw...")
                                    End If
                            End Select
                        End If
                    ' Index 1 follows the same four-way split as index 0: pass drop, keeper, end
                    ' around when "Jet Sweep" is in the list, or otherwise an outside handoff.
                    Case 1
                        If qbkeeper = 1 And Go1 = -1 Then
                            pbp.Text = (ballcarrier & " is back to pass...")
                            soundsnappass()
                        ElseIf qbkeeper = 1 Then
                            soundsnap()
                            ' Keeper lines here name a side or the outside and never read
                            ' runnerStyle; only playcall 5 and 6 change with the weather.
                            Select Case playcall
                                Case 1
                                    pbp.Text = (ballcarrier & " will keep it and run it left side...")
                                Case 2
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who tries the left side...")
                                Case 3
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who tries the right side...")
                                Case 4
                                    pbp.Text = (ballcarrier & " will keep it and run it right side...")
                                Case 5
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " will keep it and try to get through the snow to the outside...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " will keep it and try to get through the mud to the outside...")
                                    Else
                                        pbp.Text = (ballcarrier & " will keep it and try to get to the outside...")
                                    End If
                                Case 6
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = ("It's a designed run through the snow for " & ballcarrier & ", who tries going outside...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = ("It's a designed run through the rain for " & ballcarrier & ", who tries going outside...")
                                    Else
                                        pbp.Text = ("It's a designed run for " & ballcarrier & ", who tries going outside...")
                                    End If
                                Case 7
                                    pbp.Text = (ballcarrier & " will keep it himself, trying to find space on the left side...")
                                Case 8
                                    pbp.Text = (ballcarrier & " will keep it himself, trying to find space on the right side...")
                                Case 9
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who takes it near side...")
                                Case 10
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who takes it far side...")
                            End Select
                        ElseIf Runtype.Items.Contains("Jet Sweep") Then
                            ' The end-around wording applies to whoever is already in ballcarrier.
                            ' Unlike index 2, no replacement carrier is picked, so this play does
                            ' not set ReverseTime.
                            soundsnap()
                            Select Case playcall
                                Case 1 To 2
                                    ' Among the end-around lines, only playcall 1 or 2 varies with
                                    ' runnerStyle, and this select has a case for each of the four
                                    ' styles.
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = (QBranner & " fakes the handoff and pitches it to " & ballcarrier & "--an agile receiver on the end around...")
                                        Case "Vertical"
                                            pbp.Text = (QBranner & " fakes the handoff and pitches it to big " & ballcarrier & "--a receiver on the end around...")
                                        Case "Power"
                                            pbp.Text = (QBranner & " fakes the handoff and pitches it to " & ballcarrier & " on the end around...")
                                        Case "Speed"
                                            pbp.Text = (QBranner & " fakes the handoff and pitches it to " & ballcarrier & "--a quick receiver on the end around...")
                                        Case Else
                                            pbp.Text = (QBranner & " fakes the handoff and pitches it to " & ballcarrier & " on the end around...")
                                    End Select
                                Case 3 To 4
                                    ' weathernumber 7 gives the snow fake and -6 the rain fake.
                                    ' Values from -5 to 5 give the plain line naming the receiver.
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (QBranner & " fakes the handoff in the snow and tosses it to " & ballcarrier & " on the end around...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (QBranner & " fakes the handoff in the rain and tosses it to " & ballcarrier & " on the end around...")
                                    Else
                                        pbp.Text = (QBranner & " fakes the handoff and tosses it to a receiver--" & ballcarrier & "--on the end around...")
                                    End If
                                Case 5 To 6
                                    pbp.Text = (QBranner & " hands it off--no, it's the end around to " & ballcarrier & " running left...")
                                Case 7 To 8
                                    pbp.Text = (QBranner & " hands it off--no, it's the end around to " & ballcarrier & " running right...")
                                Case 9 To 10
                                    pbp.Text = (QBranner & " fakes the inside give and pitches it to a receiver on the end around--" & ballcarrier & "...")
                            End Select
                        Else
                            ' Without a keeper or a "Jet Sweep" entry, index 1 is an outside
                            ' handoff. Playcall 1, 5 and 9 add style wording, and 6 and 10 add
                            ' weather wording.
                            soundsnap()
                            Select Case playcall
                                Case 1
                                    ' Playcall 1 has a "Vertical" line, while the style selects
                                    ' for 5 and 9 send Vertical to Case Else.
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = (ballcarrier & " gets the carry, he'll cut it to the outside...")
                                        Case "Vertical"
                                            pbp.Text = (ballcarrier & " gets the carry, he'll try to take it outside...")
                                        Case "Power"
                                            pbp.Text = (ballcarrier & " gets the carry, he'll rumble to the outside...")
                                        Case "Speed"
                                            pbp.Text = (ballcarrier & " gets the carry, he'll burst to the outside...")
                                        Case Else
                                            pbp.Text = (ballcarrier & " gets the carry, he'll take it outside...")
                                    End Select
                                Case 2
                                    pbp.Text = ("They give it to " & ballcarrier & " who'll try to bounce it to the outside...")
                                Case 3
                                    pbp.Text = ("Handoff to " & ballcarrier & ", who runs it left side...")
                                Case 4
                                    pbp.Text = ("Handoff to " & ballcarrier & ", who runs it right side...")
                                Case 5
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = ("They give it to " & ballcarrier & ", who jukes and cuts back to the outside...")
                                        Case "Power"
                                            pbp.Text = ("They give it to " & ballcarrier & ", who tries to pound it to the outside...")
                                        Case "Speed"
                                            pbp.Text = ("They give it to " & ballcarrier & ", who zips to the outside...")
                                        Case Else
                                            pbp.Text = ("They give it to " & ballcarrier & ", who cuts back to the outside...")
                                    End Select
                                Case 6
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = ("They hand it to " & ballcarrier & ", who slips on the ice and cuts back outside...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = ("They hand it to " & ballcarrier & ", who slips in the mud and cuts back outside...")
                                    Else
                                        pbp.Text = ("They hand it to " & ballcarrier & ", who cuts back to the outside...")
                                    End If
                                Case 7
                                    pbp.Text = (ballcarrier & " gets the carry, running right side...")
                                Case 8
                                    pbp.Text = (ballcarrier & " gets the carry, running left side...")
                                Case 9
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", who quickly looks for a hole on the outside...")
                                        Case "Power"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", looking to power his way to the edge...")
                                        Case "Speed"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", who turns on the jets looking to get outside...")
                                        Case Else
                                            pbp.Text = ("Handoff to " & ballcarrier & ", looking for the edge...")
                                    End Select
                                Case 10
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " gets the carry through the heavy snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " gets the carry through the pouring rain...")
                                    Else
                                        pbp.Text = (ballcarrier & " gets the carry...")
                                    End If
                            End Select
                        End If
                    ' Index 2 splits the same way at first. Its non-keeper path either swaps in a
                    ' reverse carrier, when "Jet Sweep" is in the list, or runs the toss with the
                    ' original carrier.
                    Case 2
                        If qbkeeper = 1 And Go1 = -1 Then
                            pbp.Text = (ballcarrier & " is back to pass...")
                            soundsnappass()
                        ElseIf qbkeeper = 1 Then
                            ' A keeper rollout uses the passing snap sound, unlike the other
                            ' keeper runs.
                            soundsnappass()
                            Select Case playcall
                                Case 1
                                    ' Keeper rollouts use all ten playcall values and never read
                                    ' runnerStyle; only 4 and 7 add weather.
                                    pbp.Text = (ballcarrier & " will roll out and run...")
                                Case 2
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who rolls out to the left...")
                                Case 3
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who rolls out to the right...")
                                Case 4
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " will roll out and run it himself through the heavy snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " will roll out and run it himself through the driving rain...")
                                    Else
                                        pbp.Text = (ballcarrier & " will roll out and run it himself...")
                                    End If
                                Case 5
                                    pbp.Text = (ballcarrier & " will roll out and run it himself to the near side...")
                                Case 6
                                    pbp.Text = (ballcarrier & " will roll out and run it himself to the far side...")
                                Case 7
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " will roll out and run it through the snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " will roll out and run it through the rain...")
                                    Else
                                        pbp.Text = (ballcarrier & " will roll out and run it...")
                                    End If
                                Case 8
                                    pbp.Text = (ballcarrier & " will run it on the naked bootleg...")
                                Case 9
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who runs a bootleg left...")
                                Case 10
                                    pbp.Text = ("It's a designed run for " & ballcarrier & ", who runs a bootleg right...")
                            End Select
                        Else
                            ' soundsnap plays before any reverse carrier is chosen, so the sound
                            ' is the same whether or not the carrier changes.
                            soundsnap()
                            ' roundstyle stays empty on the reverse because runnerStyle
                            ' belongs to the original carrier, not the replacement. The
                            ' style-specific toss lines then fall to Case Else.
                            Dim roundstyle As String = ""
                            If Runtype.Items.Contains("Jet Sweep") Then
                                ' On the reverse, reverserunner keeps the first carrier and
                                ' ballcarrier is replaced by another back from the RB list.
                                ' The scan starts at index 1 or 2, so index 0 is never chosen.
                                ' It moves forward past the current carrier, the selected
                                ' quarterback and any entry starting with "-". After five
                                ' rejected entries it takes the next one without checking.
                                reverserunner = ballcarrier
                                ' Worked example: if the draw gives 2 and item 2 is the current
                                ' carrier, item 3 is tested next. If item 3 passes, it becomes
                                ' ballcarrier while reverserunner keeps the first name. Each check
                                ' joins its tests with And, which evaluates all three, so
                                ' Substring(0, 1) runs on every entry read and needs that entry to
                                ' be at least one character long.
                                Dim reverserunnerlook As Integer = Dice.Next(1, 3)
                                If vposssb.Visible = True Then
                                    If vRBComboBox1.Items(reverserunnerlook) <> ballcarrier And vRBComboBox1.Items(reverserunnerlook) <> vQBComboBox1.SelectedItem And vRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                        ballcarrier = vRBComboBox1.Items(reverserunnerlook)
                                    Else
                                        reverserunnerlook += 1
                                        If vRBComboBox1.Items(reverserunnerlook) <> ballcarrier And vRBComboBox1.Items(reverserunnerlook) <> vQBComboBox1.SelectedItem And vRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                            ballcarrier = vRBComboBox1.Items(reverserunnerlook)
                                        Else
                                            reverserunnerlook += 1
                                            If vRBComboBox1.Items(reverserunnerlook) <> ballcarrier And vRBComboBox1.Items(reverserunnerlook) <> vQBComboBox1.SelectedItem And vRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                                ballcarrier = vRBComboBox1.Items(reverserunnerlook)
                                            Else
                                                reverserunnerlook += 1
                                                If vRBComboBox1.Items(reverserunnerlook) <> ballcarrier And vRBComboBox1.Items(reverserunnerlook) <> vQBComboBox1.SelectedItem And vRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                                    ballcarrier = vRBComboBox1.Items(reverserunnerlook)
                                                Else
                                                    reverserunnerlook += 1
                                                    If vRBComboBox1.Items(reverserunnerlook) <> ballcarrier And vRBComboBox1.Items(reverserunnerlook) <> vQBComboBox1.SelectedItem And vRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                                        ballcarrier = vRBComboBox1.Items(reverserunnerlook)
                                                    Else
                                                        ' A start of 2 with every check failing reads index
                                                        ' 7 here, so the list needs at least eight entries
                                                        ' for that case.
                                                        reverserunnerlook += 1
                                                        ballcarrier = vRBComboBox1.Items(reverserunnerlook)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                Else
                                    ' The home lists are scanned in the same order with the same
                                    ' fallback, using hQBCombobox1 for the quarterback test.
                                    If hRBComboBox1.Items(reverserunnerlook) <> ballcarrier And hRBComboBox1.Items(reverserunnerlook) <> hQBCombobox1.SelectedItem And hRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                        ballcarrier = hRBComboBox1.Items(reverserunnerlook)
                                    Else
                                        reverserunnerlook += 1
                                        If hRBComboBox1.Items(reverserunnerlook) <> ballcarrier And hRBComboBox1.Items(reverserunnerlook) <> hQBCombobox1.SelectedItem And hRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                            ballcarrier = hRBComboBox1.Items(reverserunnerlook)
                                        Else
                                            reverserunnerlook += 1
                                            If hRBComboBox1.Items(reverserunnerlook) <> ballcarrier And hRBComboBox1.Items(reverserunnerlook) <> hQBCombobox1.SelectedItem And hRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                                ballcarrier = hRBComboBox1.Items(reverserunnerlook)
                                            Else
                                                reverserunnerlook += 1
                                                If hRBComboBox1.Items(reverserunnerlook) <> ballcarrier And hRBComboBox1.Items(reverserunnerlook) <> hQBCombobox1.SelectedItem And hRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                                    ballcarrier = hRBComboBox1.Items(reverserunnerlook)
                                                Else
                                                    reverserunnerlook += 1
                                                    If hRBComboBox1.Items(reverserunnerlook) <> ballcarrier And hRBComboBox1.Items(reverserunnerlook) <> hQBCombobox1.SelectedItem And hRBComboBox1.Items(reverserunnerlook).substring(0, 1) <> "-" Then
                                                        ballcarrier = hRBComboBox1.Items(reverserunnerlook)
                                                    Else
                                                        reverserunnerlook += 1
                                                        ballcarrier = hRBComboBox1.Items(reverserunnerlook)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            Else
                                ' Only a toss without a reverse passes the carrier's style on, for
                                ' the style-based lines at playcall 2 and 10.
                                roundstyle = runnerStyle
                            End If

                            Select Case playcall
                                Case 1
                                    ' Playcall 3 and 4 show the same line, so it appears two times
                                    ' in ten; the other eight values each have their own line.
                                    pbp.Text = (ballcarrier & " will take it on the toss, running right...")
                                Case 2
                                    ' Only Agile, Power and Speed have lines here. Vertical,
                                    ' balanced and every reverse fall to Case Else.
                                    Select Case roundstyle
                                        Case "Agile"
                                            pbp.Text = ("They give it to " & ballcarrier & " on the toss play...")
                                        Case "Power"
                                            pbp.Text = ("They give it to big " & ballcarrier & " on the toss play...")
                                        Case "Speed"
                                            pbp.Text = ("They give it to " & ballcarrier & " on the toss play with speed...")
                                        Case Else
                                            pbp.Text = ("They give it to " & ballcarrier & " on the toss play...")
                                    End Select
                                Case 3
                                    pbp.Text = ("They'll run the toss play to " & ballcarrier & ", who goes right side...")
                                Case 4
                                    pbp.Text = ("They'll run the toss play to " & ballcarrier & ", who goes right side...")
                                Case 5
                                    pbp.Text = ("They pitch it left side to " & ballcarrier & ", who'll try to get the corner...")
                                Case 6
                                    pbp.Text = ("They pitch it right side to " & ballcarrier & ", who'll try to get the corner...")
                                Case 7
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = ("It's a toss play for " & ballcarrier & ", running right through the snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = ("It's a toss play for " & ballcarrier & ", running right through the rain...")
                                    Else
                                        pbp.Text = ("It's a toss play for " & ballcarrier & ", running right...")
                                    End If
                                Case 8
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = ("It's a toss play for " & ballcarrier & ", running left through the snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = ("It's a toss play for " & ballcarrier & ", running left through the rain...")
                                    Else
                                        pbp.Text = ("It's a toss play for " & ballcarrier & ", running left...")
                                    End If
                                Case 9
                                    pbp.Text = (ballcarrier & " will take it on the toss, running left...")
                                Case 10
                                    Select Case roundstyle
                                        Case "Agile"
                                            pbp.Text = ("They pitch it to the nimble " & ballcarrier & "...")
                                        Case "Power"
                                            pbp.Text = ("They pitch it to big " & ballcarrier & "...")
                                        Case "Speed"
                                            pbp.Text = ("They pitch it to the quick " & ballcarrier & "...")
                                        Case Else
                                            pbp.Text = ("They pitch it to " & ballcarrier & "...")
                                    End Select
                            End Select
                        End If
                    ' soundsnap plays for every line plunge or sneak, before the keeper test.
                    ' Unlike the other indexes, this one has no "back to pass" outcome.
                    Case 3
                        soundsnap()
                        If qbkeeper = 1 Then
                            ' Zeroing Go1 keeps the quarterback sneak out of the QBwillRUN
                            ' branch at the end, so it is timed as a RunMID.
                            Go1 = 0
                            ' Every sneak shows this one line, whatever playcall is.
                            pbp.Text = (ballcarrier & " will keep it himself right over the top...")
                        Else
                            ' Handoff plunges use all ten playcall values: 3, 5 and 7 vary by
                            ' style, and 8 and 10 vary by weather.
                            Select Case playcall
                                Case 1
                                    pbp.Text = (ballcarrier & " gets the carry, he'll go up the gut...")
                                Case 2
                                    pbp.Text = ("They give it to " & ballcarrier & " who plunges up the middle...")
                                Case 3
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", who quickly goes up the middle...")
                                        Case "Power"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", who plows up the middle...")
                                        Case "Speed"
                                            pbp.Text = ("Handoff to " & ballcarrier & ", who cuts right up the middle...")
                                        Case Else
                                            pbp.Text = ("Handoff to " & ballcarrier & ", who goes right up the middle...")
                                    End Select
                                Case 4
                                    pbp.Text = ("Handoff to " & ballcarrier & ", who puts his head down and goes up the middle...")
                                Case 5
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = ("They give it to " & ballcarrier & ", who tries the middle of the line...")
                                        Case "Power"
                                            pbp.Text = ("They give it to " & ballcarrier & ", who crashes hard into the middle of the line...")
                                        Case "Speed"
                                            pbp.Text = ("They give it to " & ballcarrier & ", who tries the middle of the line...")
                                        Case Else
                                            pbp.Text = ("They give it to " & ballcarrier & ", who crashes the middle of the line...")
                                    End Select
                                Case 6
                                    pbp.Text = ("They hand it to " & ballcarrier & " for the dive play up the middle...")
                                Case 7
                                    Select Case runnerStyle
                                        Case "Agile"
                                            pbp.Text = ("It's a running play for " & ballcarrier & " who goes up the gut...")
                                        Case "Power"
                                            pbp.Text = ("It's a running play for " & ballcarrier & " who lowers his big shoulder and goes up the gut...")
                                        Case "Speed"
                                            pbp.Text = ("It's a running play for " & ballcarrier & " shoots up the gut...")
                                        Case Else
                                            pbp.Text = ("It's a running play for " & ballcarrier & " who lowers his shoulder and goes up the gut...")
                                    End Select
                                Case 8
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = ("They hand it to " & ballcarrier & ", who plows through the snow up the middle...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = ("They hand it to " & ballcarrier & ", who plows through the driving rain up the middle...")
                                    Else
                                        pbp.Text = ("They hand it to " & ballcarrier & ", who plows up the middle...")
                                    End If
                                Case 9
                                    pbp.Text = ("They hand it to " & ballcarrier & ", who takes it hard up the middle...")
                                Case 10
                                    If weathernumber > 6 Or weathernumber < -6 Then
                                        pbp.Text = (ballcarrier & " gets the carry on the line plunge in the snow...")
                                    ElseIf weathernumber > 5 Or weathernumber < -5 Then
                                        pbp.Text = (ballcarrier & " gets the carry on the line plunge through the mud...")
                                    Else
                                        pbp.Text = (ballcarrier & " gets the carry on the line plunge...")
                                    End If
                            End Select
                        End If
                End Select

                ' The repaint covers every run type, including the "back to pass" line, so the
                ' text shows before the timer's next tick.
                pbp.Refresh()
                ' End Around gets the longer pause (5970 ms at speeed 1990, otherwise 4 times
                ' speeed). All other run types use twice speeed.
                If Runtype.SelectedItem = "End Around" Then
                    ' End Around is matched by the selected item's text, not by its index. At
                    ' speeed 1990 the pause is 5970 ms; at 1500 it is 6000 ms.
                    If speeed = 1990 Then
                        Timer3.Interval = speeed * 3
                    Else
                        Timer3.Interval = speeed * 4
                    End If
                Else
                    Timer3.Interval = speeed * 2
                End If
                ' Lowercased so later comparisons do not depend on the casing of the list
                ' text.
                runORscramble = Runtype.SelectedItem
                ' If Runtype has no selected item, runORscramble is Nothing and calling ToLower on
                ' it raises a NullReferenceException. A run type must therefore be selected before
                ' a run reaches this point.
                runORscramble = runORscramble.ToLower
                ' Exactly one follow-up flag is set. QBwillRUN is set for a keeper with Go1 =
                ' -1. ReverseTime is set only when the reverse path filled reverserunner.
                ' Every other run gets RunMID.
                If qbkeeper = 1 And Go1 = -1 Then
                    ' A keeper on index 3 never reaches here with Go1 = -1, because the sneak
                    ' zeroed it. On index 0, 1 or 2, this matches exactly the keepers shown the
                    ' "back to pass" line.
                    QBwillRUN = True
                ElseIf reverserunner <> "" Then
                    ' reverserunner is filled only on index 2, for a non-keeper, with "Jet Sweep"
                    ' in the list. If the original carrier's name was empty, reverserunner stays
                    ' empty and the play takes RunMID even though the carrier was swapped.
                    ReverseTime = True
                Else
                    ' This handler only ever sets QBwillRUN, ReverseTime and RunMID to True and
                    ' never clears any of them.
                    RunMID = True
                End If
            End If
        End If
    End Sub
End Class
