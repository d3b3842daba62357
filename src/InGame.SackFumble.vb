' Resolves a sack on which the passer fumbles, with two outcomes: the offense keeps the ball
' (SackFumRetained) or the defense gets it (SackFumLost). Each routine first checks whether
' yardline is at or past either end of the 0–100 field; there the play scores, as a safety on a
' retained fumble or a defensive touchdown on a lost one, and otherwise it becomes a recovery at
' the spot. Throughout, vposssb.Visible marks the visitors as the offense, and that picks whose
' names, score, stats and possession routines are used. Both routines read shared state the caller
' has already set, such as yardline, passer, sackerid, Runyards and pickupchance. They write pbp,
' append to Gamesummary and, on a score, to Summary, then call Clock and the possession or
' overtime helpers.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offense keeps the ball. In or behind its own end zone this is a safety for the defense;
    ''' anywhere else it is a recovery at the spot, and then either a passer injury or a down check
    ''' is flagged for later handling.
    ''' </summary>
    Sub SackFumRetained()
        'sacker FUMBLES and recovers, random if on good sack chance, ball and fumble is covered if pickupchance is true
        ballcarrier = passer
        ' With injuries switched off, both no-injury offsets become 1, which lifts the injury roll
        ' further down out of reach of the value 1.
        If TeamSelect.InjuryBOX.Text = "OFF" Then
            hNoinjury = 1
            vNoinjury = 1
        End If
        ' A spot at 0 or below, or at 100 or above, means the recovery happened in the end zone,
        ' so the defense scores a safety instead of the ball being spotted.
        If yardline <= 0 Or yardline >= 100 Then
            ' fumbleretainer is read only after this call, in the play text and the summary line.
            offensefumbleretain()
            If vposssb.Visible = True Then
                pbp.Text = "The " & vraw(0) & " recover the fumble in their own end zone -- " & fumbleretainer & "... That's a safety!"
            Else
                pbp.Text = "The " & hraw(0) & " recover the fumble in their own end zone -- " & fumbleretainer & "...  That's a safety!"
            End If
            pbp.Refresh()
            ' Visitors had the ball, so the two points go to the home score, and Otcheckvposs is
            ' the matching overtime call for a visitor possession.
            If vposssb.Visible = True Then
                ' The yards lost are reported as the whole prior yardline, e.g. a prior yardline
                ' of 3 gives "sacked for -3".
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " sacked for -" & prioryardline & "by " & sackerid & " - fumble recovered by " & fumbleretainer & " in EZ for safety " & "(vs " & Dchoice & ")")
                Gamesummary.Refresh()
                pbp.Refresh()
                hscore = hscore + 2
                Hsafety2ptsb()
                hscoresb.Text = hscore
                hscoresb.Refresh()
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(27) & " " & hscore & ", " & vraw(27) & " " & vscore & " ---")
                Gamesummary.Refresh()
                ' Summary holding only the dash header line means no scoring line has been written
                ' yet, so the "----------" separator is added only from the second entry onward.
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else : Summary.AppendText(Environment.NewLine & "----------")
                End If
                Timeforsum()
                ' Fixed-width scoring line: the time is left-padded with zeros to five characters
                ' (e.g. "7:34" becomes "07:34"), the team code is padded to four, and the score is
                ' padded to seven (e.g. "9-7" plus four spaces). The scoring team's score always
                ' comes first.
                Summary.AppendText(Environment.NewLine & qtr.ToString + "Q " + timetosumm.ToString().PadLeft(5, "0"c) + "  " & hraw(27).ToString.PadRight(4, " "c) & " " & (hscore.ToString + "-" + vscore.ToString).ToString.PadRight(7, " "c) & passer & " sacked for Safety by " & sackerid)
                ' Raised before Clock and the overtime check so that the next play is handled as
                ' the free kick after a safety.
                safetykick = 1
                Clock()
                Otcheckvposs()
            Else
                ' Home offense was tackled in its end zone, so this mirrors the visitor branch:
                ' the visitors get the two points and Otcheckhposs is called.
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " sacked for -" & prioryardline & "and a SAFETY by " & sackerid & " " & "(vs " & Dchoice & ")")
                Gamesummary.Refresh()
                pbp.Refresh()
                vscore = vscore + 2
                Vsafety2ptsb()
                vscoresb.Text = vscore
                vscoresb.Refresh()
                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(27) & " " & vscore & ", " & hraw(27) & " " & hscore & " ---")
                Gamesummary.Refresh()
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else : Summary.AppendText(Environment.NewLine & "----------")
                End If
                Timeforsum()
                Summary.AppendText(Environment.NewLine & qtr.ToString + "Q " + timetosumm.ToString().PadLeft(5, "0"c) + "  " & vraw(27).ToString.PadRight(4, " "c) & " " & (vscore.ToString + "-" + hscore.ToString).ToString.PadRight(7, " "c) & passer & " sacked for Safety by " & sackerid)
                safetykick = 1
                Clock()
                Otcheckhposs()
            End If
        Else
            offensefumbleretain()
            ' pickupchance only changes the wording of the recovery text here; the result is the
            ' same either way.
            If pickupchance = True Then
                If vposssb.Visible = True Then
                    pbp.Text = "The " & vraw(0) & " fall on top of the loose ball.  " & fumbleretainer & " fell right on it."
                Else
                    pbp.Text = "The " & hraw(0) & " fall on top of the loose ball.  " & fumbleretainer & " fell right on it."
                End If
            Else
                If vposssb.Visible = True Then
                    pbp.Text = "The " & vraw(0) & " recover the fumble on the sack.  " & fumbleretainer & " came out of the pile with it."
                Else
                    pbp.Text = "The " & hraw(0) & " recover the fumble on the sack.  " & fumbleretainer & " came out of the pile with it."
                End If
            End If
            pbp.Refresh()
            Dim SackfumbleRetInjurychanceplayer As Integer
            ' Under Random's exclusive upper bound, the roll is 1 to 19.
            SackfumbleRetInjurychanceplayer = (Dice.Next(1, 20))
            ' The offset belongs to the team on offense. When it is 0, a roll of 1 (a 1-in-19
            ' chance) reaches the injury case; when it is 1, the lowest possible sum is 2.
            If vposssb.Visible = True Then
                SackfumbleRetInjurychanceplayer = SackfumbleRetInjurychanceplayer + vNoinjury
            Else
                SackfumbleRetInjurychanceplayer = SackfumbleRetInjurychanceplayer + hNoinjury
            End If
            Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " sacked for " & Runyards & " by " & sackerid & ", " & "fumble retained by " & fumbleretainer & " " & "(vs " & Dchoice & ")")
            Gamesummary.Refresh()
            ' Spot update and clock run before the injury or down flag is set, so whatever handles
            ' those flags sees the new spot and time.
            Yardlinetoballon()
            Clock()
            ' Exactly one follow-up flag is raised: either the passer injury or the
            ' first-down/fourth-down check.
            If SackfumbleRetInjurychanceplayer = 1 Then
                QBsackinjured = True
            Else
                check1Dor4D = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Defense gets the ball. Behind the offense's goal line, a randomly drawn defender scores a
    ''' touchdown; elsewhere, a roll decides between a plain recovery at the spot and a fumble
    ''' return.
    ''' </summary>
    Sub SackFumLost()
        'sacker FUMBLES and loses, a defender picks up the ball and takes it to the house
        injured_name = ""
        If yardline <= 0 Or yardline >= 100 Then
            If vposssb.Visible = True Then
                ' Redraws until it lands on a defender whose injured flag is False. When
                ' defenseeffect is 4 or 6, the six DB slots are skipped, so only linebackers and
                ' linemen can be chosen.
                Do Until injured_name <> ""
                    ' Under Random's exclusive upper bound, the roll is 1 to 18, one case for each
                    ' defender slot: 1–6 DBs, 7–12 LBs, 13–18 DL.
                    Select Case Dice.Next(1, 19)
                        Case 1
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If hDB1injured = False Then injured_name = hraw(268)
                            End If
                        Case 2
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If hDB2injured = False Then injured_name = hraw(277)
                            End If
                        Case 3
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If hDB3injured = False Then injured_name = hraw(286)
                            End If
                        Case 4
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If hDB4injured = False Then injured_name = hraw(295)
                            End If
                        Case 5
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If hDB5injured = False Then injured_name = hraw(304)
                            End If
                        Case 6
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If hDB6injured = False Then injured_name = hraw(313)
                            End If
                        Case 7
                            If hLB1injured = False Then injured_name = hraw(322)
                        Case 8
                            If hLB2injured = False Then injured_name = hraw(329)
                        Case 9
                            If hLB3injured = False Then injured_name = hraw(336)
                        Case 10
                            If hLB4injured = False Then injured_name = hraw(343)
                        Case 11
                            If hLB5injured = False Then injured_name = hraw(350)
                        Case 12
                            If hLB6injured = False Then injured_name = hraw(357)
                        Case 13
                            If hDL1injured = False Then injured_name = hraw(364)
                        Case 14
                            If hDL2injured = False Then injured_name = hraw(371)
                        Case 15
                            If hDL3injured = False Then injured_name = hraw(378)
                        Case 16
                            If hDL4injured = False Then injured_name = hraw(385)
                        Case 17
                            If hDL5injured = False Then injured_name = hraw(392)
                        Case 18
                            If hDL6injured = False Then injured_name = hraw(399)
                    End Select
                Loop
                ' Credits the scorer in the home defense grid. An existing row with the same name
                ' gets column 5 incremented; otherwise the first empty row is filled with the
                ' name, zeros, and 1 in column 5. Setting i to the last index ends the For after
                ' that row.
                For i As Integer = 0 To hDefense.RowCount - 1
                    If hDefense.Item(0, i).Value = injured_name Then
                        hDefense.Item(5, i).Value = hDefense.Item(5, i).Value + 1
                        hDefense.Item(1, i).Style.ForeColor = Color.White
                        i = hDefense.RowCount - 1
                    ElseIf hDefense.Item(0, i).Value = "" Then
                        hDefense.Item(0, i).Value = injured_name
                        hDefense.Item(1, i).Style.ForeColor = Color.White
                        hDefense.Item(1, i).Value = 0
                        hDefense.Item(2, i).Value = 0
                        hDefense.Item(3, i).Value = 0
                        hDefense.Item(4, i).Value = 0
                        hDefense.Item(5, i).Value = 1
                        i = hDefense.RowCount - 1
                    End If
                Next
            Else
                ' Same draw as the home side, but from the visitors' defenders, for when the home
                ' team had the ball.
                Do Until injured_name <> ""
                    Select Case Dice.Next(1, 19)
                        Case 1
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If vDB1injured = False Then injured_name = vraw(268)
                            End If
                        Case 2
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If vDB2injured = False Then injured_name = vraw(277)
                            End If
                        Case 3
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If vDB3injured = False Then injured_name = vraw(286)
                            End If
                        Case 4
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If vDB4injured = False Then injured_name = vraw(295)
                            End If
                        Case 5
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If vDB5injured = False Then injured_name = vraw(304)
                            End If
                        Case 6
                            If defenseeffect <> 4 And defenseeffect <> 6 Then
                                If vDB6injured = False Then injured_name = vraw(313)
                            End If
                        Case 7
                            If vLB1injured = False Then injured_name = vraw(322)
                        Case 8
                            If vLB2injured = False Then injured_name = vraw(329)
                        Case 9
                            If vLB3injured = False Then injured_name = vraw(336)
                        Case 10
                            If vLB4injured = False Then injured_name = vraw(343)
                        Case 11
                            If vLB5injured = False Then injured_name = vraw(350)
                        Case 12
                            If vLB6injured = False Then injured_name = vraw(357)
                        Case 13
                            If vDL1injured = False Then injured_name = vraw(364)
                        Case 14
                            If vDL2injured = False Then injured_name = vraw(371)
                        Case 15
                            If vDL3injured = False Then injured_name = vraw(378)
                        Case 16
                            If vDL4injured = False Then injured_name = vraw(385)
                        Case 17
                            If vDL5injured = False Then injured_name = vraw(392)
                        Case 18
                            If vDL6injured = False Then injured_name = vraw(399)
                    End Select
                Loop
                ' Same grid update as above, applied to the visitors' defense grid.
                For i As Integer = 0 To vDefense.RowCount - 1
                    If vDefense.Item(0, i).Value = injured_name Then
                        vDefense.Item(5, i).Value = vDefense.Item(5, i).Value + 1
                        vDefense.Item(1, i).Style.ForeColor = Color.White
                        i = vDefense.RowCount - 1
                    ElseIf vDefense.Item(0, i).Value = "" Then
                        vDefense.Item(0, i).Value = injured_name
                        vDefense.Item(1, i).Value = 0
                        vDefense.Item(1, i).Style.ForeColor = Color.White
                        vDefense.Item(2, i).Value = 0
                        vDefense.Item(3, i).Value = 0
                        vDefense.Item(4, i).Value = 0
                        vDefense.Item(5, i).Value = 1
                        i = vDefense.RowCount - 1
                    End If
                Next
            End If
            If vposssb.Visible = True Then
                pbp.Text = injured_name & " has it in the end zone for " & hraw(465) & "!  TOUCHDOWN!  Unbelievable!"
            Else
                pbp.Text = injured_name & " has it in the end zone for " & vraw(465) & "!  TOUCHDOWN!  Unbelievable!"
            End If
            pbp.Refresh()
            ' Holds the touchdown message longer: three times speeed at 1990 (5970), and four
            ' times speeed otherwise.
            If speeed = 1990 Then
                Timer3.Interval = speeed * 3
            Else : Timer3.Interval = speeed * 4
            End If
            If vposssb.Visible = True Then
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " sacked for " & Runyards & " by " & sackerid & ", " & "fumble rec'd by " & injured_name & " for TD " & "(vs " & Dchoice & ")")
                Gamesummary.Refresh()
                pbp.Refresh()
                ' Six points only; the try is set up below by placing the ball and setting postTD.
                hscore = hscore + 6
                Htdsb()
                hscoresb.Text = hscore
                hscoresb.Refresh()
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(27) & " " & hscore & ", " & vraw(27) & " " & vscore & " ---")
                Gamesummary.Refresh()
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else : Summary.AppendText(Environment.NewLine & "----------")
                End If
                Timeforsum()
                ' Uses the same padded layout as the safety line, with the scoring team's score
                ' first.
                Summary.AppendText(Environment.NewLine & qtr.ToString + "Q " + timetosumm.ToString().PadLeft(5, "0"c) + "  " & hraw(27).ToString.PadRight(4, " "c) & " " & (hscore.ToString + "-" + vscore.ToString).ToString.PadRight(7, " "c) & passer & " sacked by " & sackerid & ", " & injured_name & " recovers fumble for TD")
                Clock()
                ' Only past the fourth quarter is the visitors' possession flag raised after this
                ' score.
                If qtr > 4 Then votposs = 1
            Else
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " sacked for " & Runyards & " by " & sackerid & ", " & "fumble rec'd by " & injured_name & " for TD " & "(vs " & Dchoice & ")")
                Gamesummary.Refresh()
                pbp.Refresh()
                vscore = vscore + 6
                Vtdsb()
                vscoresb.Text = vscore
                vscoresb.Refresh()
                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(27) & " " & vscore & ", " & hraw(27) & " " & hscore & " ---")
                Gamesummary.Refresh()
                If Summary.Text = "---------------------------------------------------------------------------" Then
                Else : Summary.AppendText(Environment.NewLine & "----------")
                End If
                Timeforsum()
                Summary.AppendText(Environment.NewLine & qtr.ToString + "Q " + timetosumm.ToString().PadLeft(5, "0"c) + "  " & vraw(27).ToString.PadRight(4, " "c) & " " & (vscore.ToString + "-" + hscore.ToString).ToString.PadRight(7, " "c) & passer & " sacked by " & sackerid & ", " & injured_name & " recovers fumble for TD")
                Clock()
                If qtr > 4 Then hotposs = 1
            End If
            ' The team that fumbled gets a turnover counted, and the ball goes to the scoring
            ' team.
            If vposssb.Visible = True Then
                vturn = vturn + 1
                BalltoHometeam()
            Else
                hturn = hturn + 1
                BalltoVisteam()
            End If
            If vposssb.Visible = True Then
                ' yardline counts from one fixed goal, while BallOn is what the spot shows. The
                ' scorers now hold the ball: with a PATBOX value of 2, the visitor try goes to
                ' yardline 98 and the home try to 2, and BallOn is 2 for both.
                yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
                BallOn = TeamSelect.PATBOX.SelectedItem
            Else
                yardline = TeamSelect.PATBOX.SelectedItem
                BallOn = TeamSelect.PATBOX.SelectedItem
            End If
            Yardlinetoballon()
            ' Marks that the next snap is the try after this touchdown.
            postTD = True
        Else
            ' With no pickup chance the roll is 0, which always falls into the plain-recovery
            ' branch. With a pickup chance the roll is 1–100.
            If pickupchance = True Then
                fumbleReturnRoll = Dice.Next(1, 101)
            Else : fumbleReturnRoll = 0
            End If
            ' Rolls 1–75 are a recovery with no return; 76–100 (25 of 100) start a fumble return.
            If fumbleReturnRoll < 76 Then
                fumblelostRUNretain()
                ' 51–75 use the fall-on-top wording and 0–50 the out-of-the-pile wording. The
                ' cheer or boo depends on whether the home team is the side taking the ball.
                If fumbleReturnRoll > 50 Then
                    If vposssb.Visible = True Then
                        pbp.Text = "The " & hraw(0) & " fall on top of the loose ball! " & fumbleretainer & "!  That's a turnover!"
                        soundcheer()
                    Else
                        pbp.Text = "The " & vraw(0) & " fall on top the loose ball! " & fumbleretainer & "!  That's a turnover!"
                        soundboo()
                    End If
                Else
                    If vposssb.Visible = True Then
                        pbp.Text = "The " & hraw(0) & " recover the fumble on the sack! " & fumbleretainer & " came out of the pile with it!"
                        soundcheer()
                    Else
                        pbp.Text = "The " & vraw(0) & " recover the fumble on the sack! " & fumbleretainer & " came out of the pile with it!"
                        soundboo()
                    End If
                End If
                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & passer & " sacked for " & Runyards & " by " & sackerid & ", " & "fumble lost to " & fumbleretainer & " " & "(vs " & Dchoice & ")")
                Gamesummary.Refresh()
                ' Builds a leader-first score, e.g. vscore 14 and hscore 21 gives "21-14" followed
                ' by the home code; a tie shows only the two numbers. The line is headed by the
                ' team taking over.
                If vposssb.Visible = True Then
                    Timeforsum()
                    If vscore > hscore Then
                        currentScore = vscore & "-" & hscore & " " & vraw(27)
                    ElseIf vscore < hscore Then
                        currentScore = hscore & "-" & vscore & " " & hraw(27)
                    Else
                        currentScore = vscore & "-" & hscore
                    End If
                    Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                    Gamesummary.Refresh()
                Else
                    Timeforsum()
                    If vscore > hscore Then
                        currentScore = vscore & "-" & hscore & " " & vraw(27)
                    ElseIf vscore < hscore Then
                        currentScore = hscore & "-" & vscore & " " & hraw(27)
                    Else
                        currentScore = vscore & "-" & hscore
                    End If
                    Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                    Gamesummary.Refresh()
                End If
                Clock()
                Yardlinetoballon()
                pbp.Refresh()
                ' A fresh first down for the recovering side is set before possession changes
                ' hands.
                Down = 1
                downsb.Text = Down
                downsb.Refresh()
                ' Possession changes hands first, then the down-and-distance routine and the
                ' overtime check run for the new offense.
                If vposssb.Visible = True Then
                    vturn = vturn + 1
                    BalltoHometeam()
                    Home1stand10orG()
                    Otcheckvposs()
                Else
                    hturn = hturn + 1
                    BalltoVisteam()
                    Vis1stand10orG()
                    Otcheckhposs()
                End If
            Else
                ' Tells the shared return routine that this return began on a sack fumble.
                fumbleReferrer = "sack"
                Fumblereturnstart()
            End If
        End If
    End Sub
End Class
