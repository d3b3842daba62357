' Resolves the finish of a running play. ActionBIGruntackle moves yardline by Runyards, then
' branches on Runyards: one branch covers 7 to 25 yards and the other every other value. The two
' branches are nearly parallel and differ mainly in wording, sounds and timer lengths. Each checks
' for a touchdown, rolls a shared unipenalty value for flags, injuries and fumbles, and splits on
' obroll into out-of-bounds or in-bounds outcomes. It writes the play-by-play, scoreboard and
' summary boxes, calls form helpers such as Yardlinetoballon, RunstatsUPDATE and Clock, and
' reports its result through form-level flags like check1Dor4D, hold_offense or run_fum_lost.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Runyards, yardline, Down, Distance, Time and the possession indicators from form state
    ''' and returns nothing. playcall is rolled as 1 to 10 and picks one of five wordings (1-2, 3-4,
    ''' 5-6, 7-8, 9-10) in every narration Select below.
    ''' </summary>
    Public Sub ActionBIGruntackle()
        ' Both assignments belong to the single-line Then. With injuries off, both no-injury
        ' values become 1. The injury roll below adds the offense's value to its die, and a
        ' defense value of 1 cancels a defender injury, so no injury outcome can come out.
        If TeamSelect.InjuryBOX.Text = "OFF" Then hNoinjury = 1 : vNoinjury = 1
        playcall = Dice.Next(1, 11)

        ' yardline counts so that the visitor moves toward 100 and the home side toward 0, so the
        ' same gain is added or subtracted by possession. For example, from 40 a 12-yard gain
        ' leaves the visitor at 52 and the home side at 28.
        If vposssb.Visible = True Then yardline = yardline + Runyards Else yardline = yardline - Runyards
        Dim YARDlineTEXT As String = ""
        ' Called before YARDlineTEXT is built because that text reads BallOn.
        Call Yardlinetoballon()
        ' Exactly 50 gets its own wording. Below 50 the spot is labelled with vraw(465) and above
        ' 50 with hraw(465), followed by BallOn.
        If yardline = 50 Then YARDlineTEXT = "50 yard line" Else If yardline < 50 Then YARDlineTEXT = vraw(465) & " " & BallOn.ToString & "-yard line" Else YARDlineTEXT = hraw(465) & " " & BallOn.ToString & "-yard line"

        If unipenalty = 1 And (vposssb.Visible = True And vNoinjury = 1) Or (hposssb.Visible = True And hNoinjury = 1) Then unipenalty = 70 Else If unipenalty = 2 And (vposssb.Visible = True And hNoinjury = 1) Or (hposssb.Visible = True And vNoinjury = 1) Then unipenalty = 70

        ' Runs of 7 to 25 yards use the plain narration. Case Else takes every other value,
        ' including runs under 7, and uses the "FINALLY" wording with soundwrapgoodplay.
        Select Case Runyards

            Case 7 To 25
                ' With speeed at 1990 the interval is 5970; any other speeed is multiplied by 4,
                ' so 1000 gives 4000. The touchdown path below may overwrite this value.
                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                ' A touchdown is recognized only when yardline lands exactly on 0 or 100, the two
                ' ends of this numbering.
                If yardline = 100 Or yardline = 0 Then
                    Call Scoreconv()
                    Call Soundscore()
                    ' Runs under 15 yards get the shorter "INTO the end zone" call.
                    If Runyards < 15 Then pbp.Text = "...and he'll take it INTO the end zone!  TOUCHDOWN " & ballcarrier & "!" Else pbp.Text = "He'll take it all the way into the end zone!  TOUCHDOWN " & ballcarrier & "!"
                    pbp.Refresh()
                    ' If the scoring side's control flag (vocontrol or hocontrol) is set, the
                    ' pause is speeed times 2. Otherwise 1990 gives 4975, and any other speeed is
                    ' tripled.
                    If vposssb.Visible = True And vocontrol = True Then Timer3.Interval = speeed * 2 Else If hposssb.Visible = True And hocontrol = True Then Timer3.Interval = speeed * 2 Else If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3

                    ' Only the 6 touchdown points are added in this method. xpallow = 1 here and
                    ' postTD = True after Clock are the touchdown's markers on the form.
                    xpallow = 1
                    If vposssb.Visible = True Then
                        vscore = vscore + 6
                        Vtdsb()
                        vscoresb.Text = vscore
                        vscoresb.Refresh()
                        ' The play line reads like "2 & 7", then YLspace, "@", the prior side and
                        ' yard line, the carrier, runORscramble, the yardage, and Dchoice in
                        ' parentheses.
                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                    Else
                        hscore = hscore + 6
                        Htdsb()
                        hscoresb.Text = hscore
                        hscoresb.Refresh()
                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                    End If
                    Gamesummary.Refresh()
                    ' When Summary still holds only the long dash rule, the new entry follows it
                    ' directly. Otherwise a ten-dash separator goes in first, so entries are
                    ' divided without doubling the rule.
                    If Summary.Text = "---------------------------------------------------------------------------" Then
                    Else
                        Summary.AppendText(Environment.NewLine & "----------")
                    End If
                    ' Timeforsum runs before timetosumm is read. The next line pads the time to
                    ' five characters with zeros, so "7:32" becomes "07:32". It pads the team
                    ' label to 4 and the score, scoring side first, to 7, which keeps the columns
                    ' aligned.
                    Call Timeforsum()
                    If vposssb.Visible = True Then
                        Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & vraw(27).ToString.PadRight(4, " ") & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, " ") & ballcarrier & " " & Runyards & " yd Run")
                        ' The ball is re-spotted for the try from the PATBOX choice. After a
                        ' visitor score, yardline becomes 100 minus that value (2 gives 98), while
                        ' BallOn takes the value itself.
                        yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
                        BallOn = TeamSelect.PATBOX.SelectedItem
                        ballOnsb.Text = 2
                    Else
                        Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & hraw(27).ToString.PadRight(4, " ") & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, " ") & ballcarrier & " " & Runyards & " yd Run")
                        ' The home side drives toward 0, so its try spot is the PATBOX value
                        ' directly; 2 gives yardline 2.
                        yardline = TeamSelect.PATBOX.SelectedItem
                        BallOn = TeamSelect.PATBOX.SelectedItem
                        ballOnsb.Text = 2
                    End If
                    RunstatsUPDATE()
                    Call Clock()
                    postTD = True
                Else
                    ' Obroller runs before any branching. obroll, tested below, chooses between
                    ' out-of-bounds (3 or less) and in-bounds outcomes.
                    Call Obroller()
                    ' penaltyroll is 1 to 100 and is compared against two stacked flag bands.
                    Dim penaltyroll As Integer = Dice.Next(1, 101)
                    ' Each band is half of a team's vraw(464) or hraw(464) value, and the home
                    ' band is stacked on the visitor's. With values 8 and 6, rolls 1-4 hit the
                    ' visitor band, 5-7 the home band, and 8-100 neither.
                    Dim vFlagBand As Decimal = CDec(vraw(464)) / 2
                    Dim hFlagBand As Decimal = CDec(hraw(464)) / 2
                    hFlagBand = vFlagBand + hFlagBand
                    ' Both bands require PenaltyBOX to read ON. Within a band, the team with the
                    ' ball gets 5, which later becomes hold_offense. A defending team gets 3,
                    ' which later becomes personal_foul.
                    If penaltyroll <= vFlagBand And TeamSelect.PenaltyBOX.Text = "ON" Then
                        If vposssb.Visible = True Then
                            unipenalty = 5
                        Else
                            unipenalty = 3
                        End If
                    ElseIf penaltyroll <= hFlagBand And TeamSelect.PenaltyBOX.Text = "ON" Then
                        ' The home band works the same way: 5 when the home team has the ball
                        ' (vposssb hidden), 3 when it is defending.
                        If vposssb.Visible = False Then
                            unipenalty = 5
                        Else
                            unipenalty = 3
                        End If
                    Else

                        ' With no flag, the roll is 1 to 100 plus the offense's no-injury value: 1
                        ' means the runner is hurt, 2 a defender. When the offense's value is 1,
                        ' the range becomes 2 to 101 and 1 cannot occur. A 2 becomes 11 when the
                        ' defense's value is 1.
                        If vposssb.Visible = True Then
                            unipenalty = Dice.Next(1, 101) + vNoinjury
                            If unipenalty = 2 And hNoinjury = 1 Then unipenalty = 11
                        Else
                            unipenalty = Dice.Next(1, 101) + hNoinjury
                            If unipenalty = 2 And vNoinjury = 1 Then unipenalty = 11
                        End If

                        ' Values 3 to 6 are reserved for flags from the bands, so a random roll
                        ' landing there becomes 11, an ordinary play.
                        If unipenalty = 5 Or unipenalty = 6 Or unipenalty = 3 Or unipenalty = 4 Then unipenalty = 11
                    End If
                    ' On Down above 2, an offensive flag value of 5 or 6 turns into 11 when
                    ' Distance is -1 or the run falls short of Distance. An example is third and
                    ' 10 with a 9-yard run.
                    If Distance = -1 And (unipenalty = 5 Or unipenalty = 6) And Down > 2 Then unipenalty = 11
                    If Runyards < Distance And (unipenalty = 5 Or unipenalty = 6) And Down > 2 Then unipenalty = 11
                    ' At a clock reading of exactly 0:15, any flag value 3 to 6 becomes 70. Every
                    ' Select below handles 70 as an ordinary play.
                    If unipenalty > 2 And unipenalty < 7 And Time = "0:15" Then unipenalty = 70
                    ' In weather beyond plus or minus 5 with hiFumble set, a roll of exactly 90 is
                    ' re-rolled to 8, 9 or 10. In bounds, 8 is a lost fumble, 9 a retained fumble
                    ' and 10 a plain tackle. Out of bounds, all three are plain plays.
                    If (weathernumber > 5 Or weathernumber < -5) And hiFumble = True And unipenalty = 90 Then unipenalty = Dice.Next(8, 11)
                    If obroll <= 3 Then
                        ' When the defense's no-injury value is 1, a defender-injury value of 2
                        ' becomes 8, which the out-of-bounds Select treats as a plain play.
                        If ((vNoinjury = 1 And hposssb.Visible = True) Or (hNoinjury = 1 And vposssb.Visible = True)) And unipenalty = 2 Then unipenalty = 8
                        ' Out of bounds, 0 to 2 and 7 to 105 are plain plays, and 1 and 2 also
                        ' mark an injury. The remaining values, 3 to 6 in practice, are flags.
                        Select Case unipenalty
                            Case 0 To 2, 7 To 105
                                Select Case playcall
                                    Case 1 To 2
                                        Call soundrunningwhistle()
                                        pbp.Text = "They'll force him out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."

                                    Case 3 To 4
                                        ' awardRunTackle is called before any wording that
                                        ' includes tackleris. The wording joins tackleris directly
                                        ' to the next word with no space added.
                                        Call awardRunTackle()
                                        Call soundtackle()
                                        pbp.Text = "He's caught and drug out of bounds " & tackleris & "at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."

                                    Case 5 To 6
                                        Call soundrunningwhistle()
                                        pbp.Text = "He's forced out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."

                                    Case 7 To 8
                                        Call soundrunningwhistle()
                                        pbp.Text = "He's out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."
                                    Case Else
                                        Call soundtackle()
                                        Call awardRunTackle()
                                        pbp.Text = "He's hit " & tackleris & "and knocked out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Clock()
                                ' The clock is stopped only when stopclockonob is 1, and only
                                ' after Clock has run for this play.
                                If stopclockonob = 1 Then clock_is_stopped = True
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards OB (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Exactly one result flag is raised: runner_is_hurt for 1,
                                ' defender_is_hurt for 2, and check1Dor4D for every other plain
                                ' value.
                                If unipenalty = 1 Then
                                    runner_is_hurt = True
                                ElseIf unipenalty = 2 Then
                                    defender_is_hurt = True
                                Else
                                    check1Dor4D = True
                                End If
                            Case Else
                                ' Flagged plays get the longer pause and a plain tackle sound. No
                                ' tackler is credited, and tackleris is not used in these
                                ' wordings.
                                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                Call soundtackle()
                                Select Case playcall
                                    Case 1 To 2
                                        pbp.Text = "They'll knock him out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag down."
                                    Case 3 To 4
                                        pbp.Text = "He's caught and drug out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's knocked out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's shoved out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag on the play."
                                    Case Else
                                        pbp.Text = "He's caught and knocked out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag down."
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Call Yardlinetoballon()
                                Call Clock()
                                If stopclockonob = 1 Then clock_is_stopped = True
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards OB (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Values above 4 (the band's 5 for the team with the ball) set
                                ' hold_offense. Lower values (the defending side's 3) set
                                ' personal_foul.
                                If unipenalty > 4 Then
                                    hold_offense = True
                                Else
                                    personal_foul = True
                                End If
                        End Select
                    Else
                        ' In bounds, 7 is also turned into 70 at 0:15, so a value-7 fumble becomes
                        ' a plain tackle at that time.
                        If unipenalty > 2 And unipenalty < 8 And Time = "0:15" Then unipenalty = 70
                        ' A defender injury becomes 11, a plain tackle, when the defense's
                        ' no-injury value is 1.
                        If ((vNoinjury = 1 And hposssb.Visible = True) Or (hNoinjury = 1 And vposssb.Visible = True)) And unipenalty = 2 Then unipenalty = 11
                        ' In bounds, 0 to 2 and 10 to 105 are tackles, 3 to 6 are flags, and 7 to
                        ' 9 fall to Case Else as fumbles. A plain roll therefore fumbles on 3
                        ' values out of 100.
                        Select Case unipenalty
                            Case 0 To 2, 10 To 105
                                Call awardRunTackle()
                                Call soundtackle()
                                Select Case playcall
                                    Case 1 To 2
                                        pbp.Text = "He's brought down " & tackleris & "at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."
                                    Case 3 To 4
                                        pbp.Text = "He's caught " & tackleris & "and tackled at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."
                                    Case 5 To 6
                                        pbp.Text = "He's hit hard " & tackleris & "and wrapped up at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."
                                    Case 7 To 8
                                        pbp.Text = "He's tackled " & tackleris & "at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."
                                    Case Else
                                        pbp.Text = "He's caught from behind " & tackleris & "and tackled at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards."
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Yardlinetoballon()
                                Call Clock()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Injuries on an in-bounds tackle also set injuryTOpenalty; the
                                ' out-of-bounds path does not.
                                If unipenalty = 1 Then
                                    injuryTOpenalty = True
                                    runner_is_hurt = True
                                ElseIf unipenalty = 2 Then
                                    injuryTOpenalty = True
                                    defender_is_hurt = True
                                Else
                                    check1Dor4D = True
                                End If

                            Case 3 To 6
                                Call soundtackle()
                                ' A flag on an in-bounds tackle uses the same longer pause as a
                                ' flag out of bounds.
                                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                Select Case playcall
                                    Case 1 To 2
                                        pbp.Text = "He's brought down at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's caught and tackled at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag on the play."
                                    Case 5 To 6
                                        pbp.Text = "He's hit hard and wrapped up at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag down."
                                    Case 7 To 8
                                        pbp.Text = "He's tackled at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  There is a flag on the play."
                                    Case Else
                                        pbp.Text = "He's caught from behind and tackled at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards.  Flag on the play."
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Yardlinetoballon()
                                Clock()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' The same split as out of bounds: 5 sets hold_offense, 3 sets
                                ' personal_foul.
                                If unipenalty > 4 Then
                                    hold_offense = True
                                Else
                                    personal_foul = True
                                End If
                            Case Else
                                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                ' pickupEvent is a coin flip of 1 or 2. pickupchance is stored on
                                ' the form, and here it only chooses between the two wordings, the
                                ' second adding a "who has it" question.
                                Dim pickupEvent As Integer = Dice.Next(1, 3)
                                If pickupEvent = 1 Then pickupchance = True Else pickupchance = False
                                Call soundfumble()
                                If pickupchance = True Then
                                    Select Case playcall
                                        Case 1 To 2
                                            pbp.Text = "He's brought down at the " & YARDlineTEXT & ", but the ball came out!  FUMBLE!"
                                        Case 3 To 4
                                            pbp.Text = "He's caught at the " & YARDlineTEXT & ", where he's STRIPPED of the football!  FUMBLE!"
                                        Case 5 To 6
                                            pbp.Text = "He's hit hard at the " & YARDlineTEXT & ", and the ball comes free!  FUMBLE!"
                                        Case 7 To 8
                                            pbp.Text = "He's tackled at the " & YARDlineTEXT & ", but the ball is OUT!  FUMBLE!"
                                        Case Else
                                            pbp.Text = "He's caught from behind and STRIPPED of the football at the " & YARDlineTEXT & "!  FUMBLE!"
                                    End Select
                                Else
                                    Select Case playcall
                                        Case 1 To 2
                                            pbp.Text = "He's brought down at the " & YARDlineTEXT & ", but the ball came out!  FUMBLE!  Who has it???"
                                        Case 3 To 4
                                            pbp.Text = "He's caught at the " & YARDlineTEXT & ", where he's STRIPPED of the football!  FUMBLE!  Who has it???"
                                        Case 5 To 6
                                            pbp.Text = "He's hit hard at the " & YARDlineTEXT & ", and the ball comes free!  FUMBLE!  Who fell on it???"
                                        Case 7 To 8
                                            pbp.Text = "He's tackled at the " & YARDlineTEXT & ", but the ball is OUT!  FUMBLE!  Who fell on it???"
                                        Case Else
                                            pbp.Text = "He's caught from behind and STRIPPED of the football at the " & YARDlineTEXT & "!  FUMBLE!  Who has it???"
                                    End Select
                                End If
                                pbp.Refresh()
                                ' When the run fell short of Distance, Conversionfailure is called
                                ' before the fumble result is recorded.
                                If Runyards < Distance Then Call Conversionfailure()
                                Call Yardlinetoballon()
                                pbp.Refresh()
                                ' Only 8 loses the ball (run_fum_lost with Fumblecheck = 1); 7 and
                                ' 9 set run_fum_retained. This path calls no RunstatsUPDATE or
                                ' Clock and writes no game-summary line.
                                If unipenalty = 8 Then
                                    run_fum_lost = True
                                    Fumblecheck = 1
                                Else
                                    run_fum_retained = True
                                End If
                        End Select
                    End If
                End If

            ' Runs outside 7 to 25 follow the same roll-and-split structure with "FINALLY"
            ' wording.
            Case Else

                ' Same starting pause as the shorter branch: 5970 at speeed 1990, otherwise speeed
                ' times 4.
                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                If yardline = 100 Or yardline = 0 Then
                    Call Soundscore()
                    Call Scoreconv()
                    pbp.Text = "He will score! TOUCHDOWN " & ballcarrier & "!"

                    pbp.Refresh()
                    ' Unlike the shorter branch, a side without control falls back to 5970 or
                    ' speeed times 4 rather than a shorter touchdown pause.
                    If vposssb.Visible = True And vocontrol = True Then Timer3.Interval = speeed * 2 Else If hposssb.Visible = True And hocontrol = True Then Timer3.Interval = speeed * 2 Else If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4

                    xpallow = 1
                    If vposssb.Visible = True Then
                        vscore = vscore + 6
                        Vtdsb()
                        vscoresb.Text = vscore
                        vscoresb.Refresh()
                        ' The game-summary line uses the same format as a 7 to 25 yard touchdown.
                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                    Else
                        hscore = hscore + 6
                        Htdsb()
                        hscoresb.Text = hscore
                        hscoresb.Refresh()
                        Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                    End If
                    Gamesummary.Refresh()
                    If Summary.Text = "---------------------------------------------------------------------------" Then
                    Else
                        Summary.AppendText(Environment.NewLine & "----------")
                    End If
                    Call Timeforsum()
                    If vposssb.Visible = True Then
                        Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & vraw(27).ToString.PadRight(4, " ") & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, " ") & ballcarrier & " " & Runyards & " yd Run")
                        ' The try spot follows the same rule as above: the visitor at 100 minus
                        ' the PATBOX value, the home side at the value itself.
                        yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
                        BallOn = TeamSelect.PATBOX.SelectedItem
                    Else
                        Summary.AppendText(Environment.NewLine & qtr.ToString & "Q " & timetosumm.PadLeft(5, "0") & "  " & hraw(27).ToString.PadRight(4, " ") & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, " ") & ballcarrier & " " & Runyards & " yd Run")
                        yardline = TeamSelect.PATBOX.SelectedItem
                        BallOn = TeamSelect.PATBOX.SelectedItem
                    End If
                    ' ballOnsb shows 2 for either side after the score.
                    ballOnsb.Text = 2
                    RunstatsUPDATE()
                    Call Clock()
                    postTD = True
                Else
                    Call Obroller()
                    ' The flag bands and the roll adjustments that follow repeat the 7 to 25 yard
                    ' branch. With values 8 and 6, rolls 1-4, 5-7 and 8-100 again split visitor
                    ' band, home band and no flag.
                    Dim penaltyroll As Integer = Dice.Next(1, 101)
                    Dim vFlagBand As Decimal = CDec(vraw(464)) / 2
                    Dim hFlagBand As Decimal = CDec(hraw(464)) / 2
                    hFlagBand = vFlagBand + hFlagBand
                    If penaltyroll <= vFlagBand And TeamSelect.PenaltyBOX.Text = "ON" Then
                        If vposssb.Visible = True Then
                            unipenalty = 5
                        Else
                            unipenalty = 3
                        End If

                    ElseIf penaltyroll <= hFlagBand And TeamSelect.PenaltyBOX.Text = "ON" Then
                        If vposssb.Visible = False Then unipenalty = 5 Else unipenalty = 3
                    Else

                        If vposssb.Visible = True Then
                            ' The offense's no-injury value shifts the roll in the same way. A
                            ' defender injury of 2 becomes 11 when the defense's value is 1.
                            unipenalty = Dice.Next(1, 101) + vNoinjury
                            If unipenalty = 2 And hNoinjury = 1 Then unipenalty = 11
                        Else
                            unipenalty = Dice.Next(1, 101) + hNoinjury
                            If unipenalty = 2 And vNoinjury = 1 Then unipenalty = 11
                        End If

                        If unipenalty = 5 Or unipenalty = 6 Or unipenalty = 3 Or unipenalty = 4 Then unipenalty = 11


                    End If
                    If Distance = -1 And (unipenalty = 5 Or unipenalty = 6) And Down > 2 Then unipenalty = 11
                    If Runyards < Distance And (unipenalty = 5 Or unipenalty = 6) And Down > 2 Then unipenalty = 11
                    ' The 0:15 rule again turns flag values 3 to 6 into 70.
                    If unipenalty > 2 And unipenalty < 7 And Time = "0:15" Then unipenalty = 70
                    If (weathernumber > 5 Or weathernumber < -5) And hiFumble = True And unipenalty = 90 Then unipenalty = Dice.Next(8, 11)
                    If obroll <= 3 Then
                        ' Out of bounds on a long run, 0 to 2 and 7 to 105 are plain, and anything
                        ' else is a flag.
                        Select Case unipenalty
                            Case 0 To 2, 7 To 105
                                ' soundwrapgoodplay plays for every non-scoring long-run result
                                ' except fumbles, which use soundfumble.
                                Call soundwrapgoodplay()
                                Select Case playcall
                                    ' Wordings 1-2 and 7-8 credit no tackler; the other three call
                                    ' awardRunTackle before using tackleris.
                                    Case 1 To 2
                                        pbp.Text = "They'll FINALLY force him out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!"
                                    Case 3 To 4
                                        Call awardRunTackle()
                                        pbp.Text = "He's FINALLY caught and drug out of bounds " & tackleris & "at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!"
                                    Case 5 To 6
                                        Call awardRunTackle()
                                        pbp.Text = "He's FINALLY knocked out of bounds " & tackleris & "at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!"
                                    Case 7 To 8
                                        pbp.Text = "He's FINALLY forced out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!"
                                    Case Else
                                        Call awardRunTackle()
                                        pbp.Text = "He's FINALLY caught " & tackleris & "and knocked out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!"
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Call Yardlinetoballon()
                                Call Clock()
                                If stopclockonob = 1 Then clock_is_stopped = True
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards OB (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' Same result flags as the shorter branch: runner_is_hurt,
                                ' defender_is_hurt, or check1Dor4D.
                                If unipenalty = 1 Then
                                    runner_is_hurt = True
                                ElseIf unipenalty = 2 Then
                                    defender_is_hurt = True
                                Else
                                    check1Dor4D = True
                                End If

                            Case Else
                                soundwrapgoodplay()
                                ' A flagged long run still plays soundwrapgoodplay but gets the
                                ' longer pause.
                                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                Select Case playcall
                                    Case 1 To 2
                                        pbp.Text = "They'll FINALLY knock him out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!  There is a flag down."
                                    Case 3 To 4
                                        pbp.Text = "He's FINALLY caught and drug out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!  There is a flag down."
                                    Case 5 To 6
                                        pbp.Text = "He's FINALLY knocked out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!  There is a flag on the play."
                                    Case 7 To 8
                                        pbp.Text = "He's FINALLY shoved out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!  There is a flag on the play."
                                    Case Else
                                        pbp.Text = "He's FINALLY caught and knocked out of bounds at the " & YARDlineTEXT & ", a gain of " & Runyards & " yards!  There is a flag down."
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Call Yardlinetoballon()
                                Call Clock()
                                If stopclockonob = 1 Then clock_is_stopped = True
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards OB (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' As before, 5 sets hold_offense and 3 sets personal_foul.
                                If unipenalty > 4 Then
                                    hold_offense = True
                                Else
                                    personal_foul = True
                                End If
                        End Select
                    Else
                        ' At 0:15, values 3 to 7 become 70, which cancels both flags and a value-7
                        ' fumble.
                        If unipenalty > 2 And unipenalty < 8 And Time = "0:15" Then unipenalty = 70
                        Select Case unipenalty
                            ' The in-bounds split matches the shorter branch: tackles for 0 to 2
                            ' and 10 to 105, flags for 3 to 6, fumbles for 7 to 9.
                            Case 0 To 2, 10 To 105
                                soundwrapgoodplay()
                                Call awardRunTackle()
                                Select Case playcall
                                    Case 1 To 2
                                        pbp.Text = "He's FINALLY brought down " & tackleris & "at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!"
                                    Case 3 To 4
                                        pbp.Text = "He's FINALLY caught and tackled " & tackleris & "at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!"
                                    Case 5 To 6
                                        pbp.Text = "He's FINALLY tripped up " & tackleris & "at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!"
                                    Case 7 To 8
                                        pbp.Text = "He's FINALLY tackled " & tackleris & "at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards."
                                    Case Else
                                        pbp.Text = "He's FINALLY caught from behind and tackled " & tackleris & "at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!"
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Yardlinetoballon()
                                Call Clock()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' An injury on a long-run tackle also sets injuryTOpenalty along
                                ' with the hurt flag.
                                If unipenalty = 1 Then
                                    injuryTOpenalty = True
                                    runner_is_hurt = True
                                ElseIf unipenalty = 2 Then
                                    injuryTOpenalty = True
                                    defender_is_hurt = True
                                Else
                                    check1Dor4D = True
                                End If

                            Case 3 To 6
                                soundwrapgoodplay()
                                ' A flag on an in-bounds long run gets the longer pause before its
                                ' narration.
                                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                Select Case playcall
                                    Case 1 To 2
                                        pbp.Text = "He's FINALLY brought down at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!  There is a flag on the play."
                                    Case 3 To 4
                                        pbp.Text = "He's FINALLY caught and tackled at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!  There is a flag on the play."
                                    Case 5 To 6
                                        pbp.Text = "He's FINALLY tripped up at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!  There is a flag down."
                                    Case 7 To 8
                                        pbp.Text = "He's FINALLY tackled at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!  There is a flag on the play."
                                    Case Else
                                        pbp.Text = "He's FINALLY caught from behind and tackled at the " & YARDlineTEXT & ", a big gain of " & Runyards & " yards!  Flag on the play."
                                End Select
                                pbp.Refresh()
                                RunstatsUPDATE()
                                Yardlinetoballon()
                                Call Clock()
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                Gamesummary.Refresh()
                                ' hold_offense for 5, personal_foul for 3, matching every other
                                ' flagged result.
                                If unipenalty > 4 Then
                                    hold_offense = True
                                Else
                                    personal_foul = True
                                End If
                            Case Else
                                If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                ' The coin flip again only chooses the fumble wording; it does not
                                ' decide who keeps the ball.
                                Dim pickupEvent As Integer = Dice.Next(1, 3)
                                If pickupEvent = 1 Then pickupchance = True Else pickupchance = False
                                Call soundfumble()
                                If pickupchance = True Then
                                    Select Case playcall
                                        Case 1 To 2
                                            pbp.Text = "He's FINALLY brought down at the " & YARDlineTEXT & ", but the ball came out!  FUMBLE!"
                                        Case 3 To 4
                                            pbp.Text = "He's FINALLY caught at the " & YARDlineTEXT & ", where he's STRIPPED of the football!  FUMBLE!"
                                        Case 5 To 6
                                            pbp.Text = "He's FINALLY caught at the " & YARDlineTEXT & ", and the ball comes free!  FUMBLE!"
                                        Case 7 To 8
                                            pbp.Text = "He's FINALLY tackled at the " & YARDlineTEXT & ", but the ball is OUT!  FUMBLE!"
                                        Case Else
                                            pbp.Text = "He's FINALLY caught from behind and STRIPPED of the football at the " & YARDlineTEXT & "!  FUMBLE!"
                                    End Select
                                Else
                                    Select Case playcall
                                        Case 1 To 2
                                            pbp.Text = "He's FINALLY brought down at the " & YARDlineTEXT & ", but the ball came out!  FUMBLE!  Who has it???"
                                        Case 3 To 4
                                            pbp.Text = "He's FINALLY caught at the " & YARDlineTEXT & ", where he's STRIPPED of the football!  FUMBLE!  Who has it???"
                                        Case 5 To 6
                                            pbp.Text = "He's FINALLY caught at the " & YARDlineTEXT & ", and the ball comes free!  FUMBLE!  Who fell on it???"
                                        Case 7 To 8
                                            pbp.Text = "He's FINALLY tackled at the " & YARDlineTEXT & ", but the ball is OUT!  FUMBLE!  Who fell on it???"
                                        Case Else
                                            pbp.Text = "He's FINALLY caught from behind and STRIPPED of the football at the " & YARDlineTEXT & "!  FUMBLE!  Who has it???"
                                    End Select
                                End If
                                pbp.Refresh()
                                ' A fumble on a run short of Distance calls Conversionfailure
                                ' first.
                                If Runyards < Distance Then Call Conversionfailure()
                                Call Yardlinetoballon()
                                pbp.Refresh()
                                ' As in the shorter branch, 8 is a lost fumble and 7 or 9 is
                                ' retained.
                                If unipenalty = 8 Then
                                    run_fum_lost = True
                                    Fumblecheck = 1
                                Else
                                    run_fum_retained = True
                                End If
                        End Select
                    End If

                End If

        End Select


    End Sub

End Class
