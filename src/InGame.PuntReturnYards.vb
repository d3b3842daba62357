' Rolls the yardage of a punt or safety free-kick return and plays out the short ones on the
' InGame form. A first roll picks a band of outcomes, and puntreturnaverage picks the yardage
' within that band; two more rolls then add a small swing. Any total above 12 is only marked as a
' breakaway, through Tier2SPKR and a shorter Timer3 interval. Returns of 12 yards or less move
' yardline, may end in a fumble, and write play-by-play text and a Gamesummary entry. Unless a
' fumble flag was set, they also credit the returner's stats, start a first down and run Clock and
' Checkendhalfgame. Everything read or written here is form-level state shared with the rest of
' the game, including yardline, Down, Distance, the scores, the stat grids and the two fumble
' flags.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each band of the first roll holds five yardages, one per column of puntreturnaverage. Rolls
    ''' from 78 upward give the biggest gains, and the 70 To 77 band gives the only losses.
    ''' </summary>
    Sub SafetyPRshowtimeaction()
        ' The bands differ in width. 12 To 25 covers 14 values and 26 To 42 covers 17, so short
        ' returns are the most common, while 85 To 88 covers only 4 values.
        preturnyds = Dice.Next(1, 90)
        Select Case preturnyds
            Case 1 To 11
                ' puntreturnaverage is matched exactly against 70, 80, 85 and 90. Any other value,
                ' including one in between such as 75, takes the Case Else column, which holds the
                ' largest yardage in every band.
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = 3
                    Case 80
                        puntreturnyds = 6
                    Case 85
                        puntreturnyds = 9
                    Case 90
                        puntreturnyds = 12
                    Case Else
                        puntreturnyds = 15
                End Select
            ' Band with the smallest gains: a base of 0 to 3 before the swing.
            Case 12 To 25
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = 0
                    Case 80
                        puntreturnyds = 0
                    Case 85
                        puntreturnyds = 1
                    Case 90
                        puntreturnyds = 2
                    Case Else
                        puntreturnyds = 3
                End Select
            Case 26 To 42
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = 1
                    Case 80
                        puntreturnyds = 2
                    Case 85
                        puntreturnyds = 4
                    Case 90
                        puntreturnyds = 6
                    Case Else
                        puntreturnyds = 7
                End Select
            ' Mid-range band: a base of 2 to 12 depending on puntreturnaverage.
            Case 43 To 57
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = 2
                    Case 80
                        puntreturnyds = 6
                    Case 85
                        puntreturnyds = 7
                    Case 90
                        puntreturnyds = 9
                    Case Else
                        puntreturnyds = 12
                End Select
            ' The spread across columns widens here, from 5 for 70 up to 30 for any value outside
            ' the four listed.
            Case 58 To 69
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = 5
                    Case 80
                        puntreturnyds = 8
                    Case 85
                        puntreturnyds = 10
                    Case 90
                        puntreturnyds = 20
                    Case Else
                        puntreturnyds = 30
                End Select
            ' Only band with negative bases. With puntreturnaverage 70, the base of -3 can reach
            ' -8 after a swing of -5.
            Case 70 To 77
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = -3
                    Case 80
                        puntreturnyds = -2
                    Case 85
                        puntreturnyds = -1
                    Case 90
                        puntreturnyds = 0
                    Case Else
                        puntreturnyds = 1
                End Select
            ' A base of 23 or more cannot fall to 12 after a swing of at most -5, so every column
            ' except 70 leads to the breakaway branch. A base of 11 ends there only when the swing
            ' is +2 or more.
            Case 78 To 84
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = 11
                    Case 80
                        puntreturnyds = 23
                    Case 85
                        puntreturnyds = 35
                    Case 90
                        puntreturnyds = 41
                    Case Else
                        puntreturnyds = 50
                End Select
            ' For 85, 90 or any other value this band sets a base of 100. The swing cannot bring
            ' that to 12 or below, so the return always takes the breakaway branch.
            Case 85 To 88
                Select Case puntreturnaverage
                    Case 70
                        puntreturnyds = 30
                    Case 80
                        puntreturnyds = 45
                    Case 85
                        puntreturnyds = 100
                    Case 90
                        puntreturnyds = 100
                    Case Else
                        puntreturnyds = 100
                End Select
            ' A roll outside 1 to 88 ignores puntreturnaverage and sets a base of 100.
            Case Else
                puntreturnyds = 100
        End Select
        ' Adds the difference of two more rolls. If each roll is 1 to 6, the swing runs from -5 to
        ' +5. Example: a first roll of 60 with puntreturnaverage 80 gives 8; later rolls of 4 and
        ' 2 make it 10, which is a short return.
        puntreturnyds = puntreturnyds + Dice.Next(1, 7) - Dice.Next(1, 7)
        ' A return above 12 is not finished here. yardline, the stats, down and distance stay
        ' untouched; only the text, Tier2SPKR and the Timer3 interval mark it for follow-up
        ' handling.
        If puntreturnyds > 12 Then
            pbp.Text = "He evades a tackler..."
            soundrunning()
            pbp.Refresh()
            ' Double speeed is a shorter pause than the triple or quadruple used after short
            ' returns below.
            Timer3.Interval = speeed * 2
            Tier2SPKR = True
        Else
            ' Fumble check. Only a value of 2 counts as a fumble.
            Dim nofumble As Integer = Dice.Next(1, 30)
            ' With weathernumber beyond 5 in either direction, a roll of 3 is turned into 2. Two
            ' values of the roll then lead to a fumble instead of one.
            If (weathernumber > 5 Or weathernumber < -5) And nofumble = 3 Then
                nofumble = 2
            End If
            ' While vposssb is visible, the returning side moves toward higher yardline values;
            ' otherwise it moves toward lower ones. This matches the goal-to-go checks at 90 and
            ' 10 below. Example: a home return of 7 from yardline 40 leaves yardline at 33. A loss
            ' works the same way with the sign reversed.
            If vposssb.Visible = True Then
                yardline = yardline + puntreturnyds
            Else
                yardline = yardline - puntreturnyds
            End If
            ' Runs after yardline has moved and before the 1 To 12 case reads BallOn for
            ' onthespot. A fumble therefore also happens at the new spot.
            Yardlinetoballon()
            ' Decides who recovers a fumble: 1 sets safetypuntlost, any other value sets
            ' safetypuntretained. The result is read only when nofumble is 2.
            Dim fourthfumbler As Integer = Dice.Next(1, 3)
            ' puntreturnyds is at most 12 here, because larger values took the breakaway branch.
            ' The lowest reachable value is -8, so these three cases cover every outcome.
            Select Case puntreturnyds
                Case -100 To -1
                    soundTFL()
                    ' pretob = 1 means the returner went out of bounds. That path has no fumble
                    ' check, and its summary lines end with "(ob)". pretob is only read here.
                    If pretob = 1 Then
                        specialTeamsTackle()
                        pbp.Text = "...and he's knocked out of bounds after LOSING yards!  Excellent kick coverage!"
                        If vposssb.Visible = True Then
                            ' A safety free kick has no down, so its summary line shows "- & --"
                            ' where a punt shows Down and the text of Distancesb.
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            End If
                            ' Timeforsum runs before the header line that reads timetosumm.
                            Timeforsum()
                            ' The leading team's score is written first, followed by vraw(27) or
                            ' hraw(27) of that team. A tie shows vscore first with no suffix.
                            ' Example: vscore 10 and hscore 17 give "17-10 " followed by hraw(27).
                            If vscore > hscore Then
                                currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                            Else
                                If vscore < hscore Then
                                    currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                Else
                                    currentScore = CStr(vscore) & "-" & CStr(hscore)
                                End If
                            End If
                            ' Closes the entry with a header line naming the returning side
                            ' through vraw(0), then the time, quarter and score.
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                            Gamesummary.Refresh()
                        Else
                            ' Home-possession copy of the same entry; only the header below
                            ' differs, using hraw(0).
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then
                                currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                            Else
                                If vscore < hscore Then
                                    currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                Else
                                    currentScore = CStr(vscore) & "-" & CStr(hscore)
                                End If
                            End If
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                            Gamesummary.Refresh()
                        End If
                    Else
                        ' A fumble credits no tackle and writes no Gamesummary entry. Only one of
                        ' the two flags is set, and the block after this Select skips stats, down
                        ' and distance when either flag is True.
                        If nofumble = 2 Then
                            pbp.Text = "...and he'll LOSE yards!  Wait--the ball is out!  FUMBLE!  Who has it???"
                            If fourthfumbler = 1 Then
                                safetypuntlost = True
                            Else
                                safetypuntretained = True
                            End If

                        Else
                            ' A tackle for a loss without a fumble. The summary entry has no
                            ' "(ob)" and otherwise matches the out-of-bounds one.
                            specialTeamsTackle()
                            pbp.Text = "...and he's wrapped up after LOSING yards!  Excellent kick coverage!"
                            If vposssb.Visible = True Then
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                End If
                                Timeforsum()
                                If vscore > hscore Then
                                    currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                                Else
                                    If vscore < hscore Then
                                        currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                    Else
                                        currentScore = CStr(vscore) & "-" & CStr(hscore)
                                    End If
                                End If
                                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                                Gamesummary.Refresh()
                            Else
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                End If
                                Timeforsum()
                                If vscore > hscore Then
                                    currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                                Else
                                    If vscore < hscore Then
                                        currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                    Else
                                        currentScore = CStr(vscore) & "-" & CStr(hscore)
                                    End If
                                End If
                                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                                Gamesummary.Refresh()
                            End If
                        End If
                    End If
                    pbp.Refresh()
                ' A zero-yard return, built exactly like the loss case with different play-by-play
                ' text.
                Case 0
                    soundTFL()
                    ' Out-of-bounds stop at the spot of the catch; no fumble is possible on this
                    ' path.
                    If pretob = 1 Then
                        specialTeamsTackle()
                        pbp.Text = "...and he's knocked out of bounds right there!  Great kick coverage!"
                        If vposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then
                                currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                            Else
                                If vscore < hscore Then
                                    currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                Else
                                    currentScore = CStr(vscore) & "-" & CStr(hscore)
                                End If
                            End If
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                            Gamesummary.Refresh()
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then
                                currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                            Else
                                If vscore < hscore Then
                                    currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                Else
                                    currentScore = CStr(vscore) & "-" & CStr(hscore)
                                End If
                            End If
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                            Gamesummary.Refresh()
                        End If
                    Else
                        ' A fumble here, as in the loss case, skips the summary and leaves stats
                        ' and down to be skipped below.
                        If nofumble = 2 Then
                            pbp.Text = "...and he's IMMEDIATELY hit!  The ball comes out!  FUMBLE!  Who has it???"
                            If fourthfumbler = 1 Then
                                safetypuntlost = True
                            Else
                                safetypuntretained = True
                            End If

                        Else
                            ' A tackle at the spot credits specialTeamsTackle and writes a
                            ' "returned for 0 yards" entry.
                            specialTeamsTackle()
                            pbp.Text = "...and he's IMMEDIATELY hit and dropped right there!  Great kick coverage!"
                            If vposssb.Visible = True Then
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                End If
                                Timeforsum()
                                If vscore > hscore Then
                                    currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                                Else
                                    If vscore < hscore Then
                                        currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                    Else
                                        currentScore = CStr(vscore) & "-" & CStr(hscore)
                                    End If
                                End If
                                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                                Gamesummary.Refresh()
                            Else
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                End If
                                Timeforsum()
                                If vscore > hscore Then
                                    currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                                Else
                                    If vscore < hscore Then
                                        currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                    Else
                                        currentScore = CStr(vscore) & "-" & CStr(hscore)
                                    End If
                                End If
                                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                                Gamesummary.Refresh()
                            End If
                        End If
                    End If
                    pbp.Refresh()
                ' A short gain of 1 to 12 yards. Unlike the other two cases, the text names the
                ' spot and a one-yard return uses the singular "yard".
                Case 1 To 12
                    ' onthespot names the new spot. Exactly 50 gives "50 yard line"; 36 to 49
                    ' prefixes vraw(465); 51 to 64 prefixes hraw(465); any other yardline shows
                    ' BallOn alone before "-yard line". Example: yardline 42 gives vraw(465), a
                    ' space, BallOn and "-yard line".
                    Dim onthespot As String = ""
                    If yardline = 50 Then
                        onthespot = "50 yard line"
                    Else
                        If yardline > 35 And yardline < 50 Then
                            onthespot = vraw(465) & " " & BallOn.ToString & "-yard line"
                        Else
                            If yardline > 50 And yardline < 65 Then
                                onthespot = hraw(465) & " " & BallOn.ToString & "-yard line"
                            Else
                                onthespot = BallOn.ToString & "-yard line"
                            End If
                        End If
                    End If
                    ' Out of bounds: soundtackle plays here, while the loss and zero cases play
                    ' soundTFL before checking pretob.
                    If pretob = 1 Then
                        specialTeamsTackle()
                        soundtackle()
                        If puntreturnyds = 1 Then
                            pbp.Text = "...and he's knocked out of bounds after a return of just one yard!  Well defended!"
                        Else
                            pbp.Text = "...and he's knocked out of bounds after a return of " & puntreturnyds & " yards to the " & onthespot & "."
                        End If
                        If vposssb.Visible = True Then
                            ' Summary lines differ only in "yard" versus "yards" and in the
                            ' free-kick down text. Each combination is written out in full for
                            ' both possessions.
                            If puntreturnyds = 1 Then
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard (ob)")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard (ob)")
                                End If
                            Else
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                                End If
                            End If
                            Timeforsum()
                            If vscore > hscore Then
                                currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                            Else
                                If vscore < hscore Then
                                    currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                Else
                                    currentScore = CStr(vscore) & "-" & CStr(hscore)
                                End If
                            End If
                            ' Visiting-side header for the out-of-bounds short return.
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                            Gamesummary.Refresh()
                        Else
                            If puntreturnyds = 1 Then
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard (ob)")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard (ob)")
                                End If
                            Else
                                If puntORsafety = "sends the free kick" Then
                                    Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                                Else
                                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards (ob)")
                                End If
                            End If
                            Timeforsum()
                            If vscore > hscore Then
                                currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                            Else
                                If vscore < hscore Then
                                    currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                Else
                                    currentScore = CStr(vscore) & "-" & CStr(hscore)
                                End If
                            End If
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                            Gamesummary.Refresh()
                        End If
                    Else
                        ' Only this case plays soundfumble; the fumble text uses onthespot so the
                        ' spot is named.
                        If nofumble = 2 Then
                            soundfumble()
                            pbp.Text = "...and he's hit at the " & onthespot & " where the ball comes out!  FUMBLE!  Who has it???"
                            If fourthfumbler = 1 Then
                                safetypuntlost = True
                            Else
                                safetypuntretained = True
                            End If
                        Else
                            ' Tackle in bounds with no fumble: plays the sound, credits the
                            ' tackle, then builds the text with singular or plural yardage.
                            soundtackle()
                            specialTeamsTackle()
                            If puntreturnyds = 1 Then
                                pbp.Text = "...and he's brought down at the " & onthespot & " after a return of just a yard!"
                            Else
                                pbp.Text = "...and he's brought down at the " & onthespot & " after a return of " & puntreturnyds & " yards."
                            End If
                            ' Same four summary variants as the out-of-bounds path, but without
                            ' "(ob)".
                            If vposssb.Visible = True Then
                                If puntreturnyds = 1 Then
                                    If puntORsafety = "sends the free kick" Then
                                        Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard")
                                    Else
                                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard")
                                    End If
                                Else
                                    If puntORsafety = "sends the free kick" Then
                                        Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                    Else
                                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                    End If
                                End If
                                Timeforsum()
                                If vscore > hscore Then
                                    currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                                Else
                                    If vscore < hscore Then
                                        currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                    Else
                                        currentScore = CStr(vscore) & "-" & CStr(hscore)
                                    End If
                                End If
                                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                                Gamesummary.Refresh()
                            Else
                                If puntreturnyds = 1 Then
                                    If puntORsafety = "sends the free kick" Then
                                        Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard")
                                    Else
                                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yard")
                                    End If
                                Else
                                    If puntORsafety = "sends the free kick" Then
                                        Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                    Else
                                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards to " & kickreturner & ", returned for " & puntreturnyds & " yards")
                                    End If
                                End If
                                Timeforsum()
                                If vscore > hscore Then
                                    currentScore = CStr(vscore) & "-" & CStr(hscore) & " " & vraw(27)
                                Else
                                    If vscore < hscore Then
                                        currentScore = CStr(hscore) & "-" & CStr(vscore) & " " & hraw(27)
                                    Else
                                        currentScore = CStr(vscore) & "-" & CStr(hscore)
                                    End If
                                End If
                                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                                Gamesummary.Refresh()
                            End If
                        End If
                    End If
                    pbp.Refresh()
            End Select
            ' Sets the pause before the next step for every return of 12 yards or less, fumbles
            ' included. speeed 1990 gives 5970; any other speeed is multiplied by four, so 1000
            ' gives 4000.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else
                Timer3.Interval = speeed * 4
            End If
            ' Only a return with neither fumble flag set updates stats, down and distance. The
            ' flags are not cleared in this method, so both must be False on entry for a clean
            ' return to be recorded.
            If safetypuntlost = False And safetypuntretained = False Then
                ' Only "punts" credits the punt-return grids. Any other puntORsafety value,
                ' including "sends the free kick", credits the kick-return grids.
                If puntORsafety = "punts" Then
                    If vposssb.Visible = True Then
                        ' The yards go to column 2 of row 0 when kickreturner equals column 0 of
                        ' row 0; any other returner is credited to row 1. Losses are added as
                        ' negative numbers, so a -3 return lowers the total.
                        If kickreturner = vPRdata(0, 0).Value Then
                            vPRdata(2, 0).Value = CInt(vPRdata(2, 0).Value) + puntreturnyds
                        Else
                            vPRdata(2, 1).Value = CInt(vPRdata(2, 1).Value) + puntreturnyds
                        End If
                    Else
                        ' Home-side punt-return grid, using the same row rule as the visitor grid.
                        If kickreturner = hPRdata(0, 0).Value Then
                            hPRdata(2, 0).Value = CInt(hPRdata(2, 0).Value) + puntreturnyds
                        Else
                            hPRdata(2, 1).Value = CInt(hPRdata(2, 1).Value) + puntreturnyds
                        End If
                    End If
                Else
                    If vposssb.Visible = True Then
                        ' Visitor kick-return grid for free kicks, using the same row-0-or-row-1
                        ' rule.
                        If kickreturner = vKRData(0, 0).Value Then
                            vKRData(2, 0).Value = CInt(vKRData(2, 0).Value) + puntreturnyds
                        Else
                            vKRData(2, 1).Value = CInt(vKRData(2, 1).Value) + puntreturnyds
                        End If
                    Else
                        If kickreturner = hKRdata(0, 0).Value Then
                            hKRdata(2, 0).Value = CInt(hKRdata(2, 0).Value) + puntreturnyds
                        Else
                            hKRdata(2, 1).Value = CInt(hKRdata(2, 1).Value) + puntreturnyds
                        End If
                    End If
                End If
                ' Goal to go when the new spot is within 10 yards of the goal being attacked:
                ' yardline 90 or more for the visitor side, 10 or less for the home side. Distance
                ' -1 is shown as "G". Example: a home return ending at yardline 8 shows "G"; one
                ' ending at 11 shows 10.
                If vposssb.Visible = True Then
                    If yardline >= 90 Then
                        Distance = -1
                        Distancesb.Text = "G"
                        Distancesb.Refresh()
                    Else
                        Distance = 10
                        Distancesb.Text = Distance.ToString
                        Distancesb.Refresh()
                    End If
                Else
                    ' The home side attacks toward yardline 0, so its check is mirrored.
                    If yardline <= 10 Then
                        Distance = -1
                        Distancesb.Text = "G"
                        Distancesb.Refresh()
                    Else
                        Distance = 10
                        Distancesb.Text = Distance.ToString
                        Distancesb.Refresh()
                    End If
                End If
                ' Starts a new series with first down. Down and distance are set before Clock and
                ' Checkendhalfgame, so both calls see the new series.
                Down = 1
                downsb.Text = Down.ToString
                downsb.Refresh()
                ' Clock runs first, then the end-of-half check, and only after a return with no
                ' fumble.
                Clock()
                Checkendhalfgame()
            End If
        End If
    End Sub

End Class
