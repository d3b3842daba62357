Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finishes a punt or free-kick return. It moves yardline by puntreturnyds, builds the spot
    ''' text, rolls one outcome and shows it, appends the log line where the outcome calls for one,
    ''' and sets Timer3's interval for the next step.
    ''' </summary>
    Public Sub ActionSPKRtackle()

        ' hNoinjury and vNoinjury are added to the outcome roll below. Setting them to 1 lifts the
        ' lowest roll to 2, so checkpen can never end at 1 and the injury case is never taken.
        ' Nothing here sets them back to 0 when injuries are on.
        If TeamSelect.InjuryBOX.Text = "OFF" Then
            hNoinjury = 1
            vNoinjury = 1
        End If

        ' Visitor possession moves yardline up and home possession moves it down. Values under 50
        ' are named with vraw(465) and values over 50 with hraw(465).
        If vposssb.Visible = True Then
            ' The return is applied before any outcome is known, so even a penalty or fumble is
            ' reported at the moved spot. Nothing here limits the sum to 0 through 100. For
            ' example, with vposssb visible, yardline 30 and a 15-yard return give 45, which
            ' YLlocation then names as the vraw(465) 45-yard line.
            yardline = yardline + puntreturnyds
        Else
            ' Every case where vposssb is hidden takes this branch. Yardline 70 with a 15-yard
            ' return becomes 55, which the naming below turns into 100 - 55 = 45 on the hraw(465)
            ' side.
            yardline = yardline - puntreturnyds
        End If

        ' YLlocation is assigned on every branch of the If below and feeds only the pbp messages.
        ' The Gamesummary lines take their spot from priorside and prioryardline instead, so the
        ' log and the screen can show different spots.
        Dim YLlocation As String

        ' Exactly 50 is midfield. Above 50, the line is named for hraw(465) and counted from 100,
        ' so yardline 65 reads "the [hraw(465)] 35-yard line". Below 50, yardline 30 reads "the
        ' [vraw(465)] 30-yard line". Both possession cases name the spot the same way.
        If yardline = 50 Then
            ' Midfield is tested first so that 50 never reaches the branches below. There the
            ' visitor case would print it as the vraw(465) 50-yard line and the home case as the
            ' hraw(465) 50-yard line.
            YLlocation = "midfield"
        ElseIf vposssb.Visible = True And yardline > 50 Then
            ' & binds more loosely than -, so 100 - yardline is computed as a number before it is
            ' joined into the text; yardline 72 gives 28.
            YLlocation = "the " & hraw(465) & " " & 100 - yardline & "-yard line"
        ElseIf vposssb.Visible = True Then
            YLlocation = "the " & vraw(465) & " " & yardline & "-yard line"
        ElseIf hposssb.Visible = True And yardline < 50 Then
            YLlocation = "the " & vraw(465) & " " & yardline & "-yard line"
        Else
            ' With home possession, yardline 55 lands here and prints the hraw(465) 45-yard line,
            ' the same text the visitor case gives for 55.
            YLlocation = "the " & hraw(465) & " " & 100 - yardline & "-yard line"
        End If

        Dim foopoo As Integer = Dice.Next(1, 3)

        ' This runs after the return yards have been applied to yardline and before the outcome
        ' roll.
        Yardlinetoballon()

        ' The same vposssb test that set the direction of the yardline move also picks the offset
        ' and threshold, so both follow one side. Dice.Next(1, 101) excludes its upper bound, so
        ' the raw roll is 1 through 100. With an offset of 1, checkpen before mapping is 2 through
        ' 101.
        If vposssb.Visible = True Then
            ' The roll is 1 to 100 plus the offset. Any result at or below vraw(464) is replaced
            ' by 2, the penalty case, and higher results stay as rolled. For example, with offset
            ' 0 and vraw(464) = 5, rolls 1 to 5 become 2 and rolls 6 to 8 stay as they are, which
            ' means a fumble kept by the returning side in the tackled branches. Rolls of 9 and
            ' above are an ordinary stop.
            checkpen = Dice.Next(1, 101) + vNoinjury
            ' The empty Then keeps the roll when it beats the threshold. Case 1 survives only when
            ' vraw(464) is below 1 and the offset is 0. With vraw(464) at 5 or more, none of 3 to
            ' 5 survives, which leaves the weather re-roll as the only way to a lost fumble.
            ' Example: with threshold 2 and offset 0, a roll of 3 stays 3 and later sets
            ' safetyKRfum_lost on a tackled path.
            If checkpen > vraw(464) Then Else checkpen = 2
            ' 11 is used only because it matches none of the cases 1 to 8. With penalties off, a
            ' flagged play therefore falls through to the ordinary stop.
            If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
        Else
            ' This is the same roll for the home side, using hNoinjury and hraw(464) instead of
            ' the visitor values.
            checkpen = Dice.Next(1, 101) + hNoinjury
            ' The same limits hold on this side. Case 1 needs hraw(464) below 1 with hNoinjury at
            ' 0, and a roll of 4 against an hraw(464) of 3 stays 4.
            If checkpen > hraw(464) Then Else checkpen = 2
            If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
        End If

        ' In bad weather (weathernumber beyond plus or minus 5) a 9 is re-rolled. Next excludes
        ' its upper bound, so the new value is 3 to 8, which is a fumble in the tackled branches.
        ' The out-of-bounds branches have no fumble case, so there 3 to 8 end as an ordinary stop.
        If (weathernumber > 5 Or weathernumber < -5) And checkpen = 9 Then checkpen = Dice.Next(3, 9)

        ' There are three tiers by return length: up to 20 yards, up to 40 yards, and longer. They
        ' differ in wording, sounds and pacing. Within each tier, pretob = 1 picks the
        ' out-of-bounds wording, and that wording has no fumble case.
        If puntreturnyds <= 20 Then
            ' pretob = 1 chooses the out-of-bounds wording, and any other value takes the tackled
            ' Else branch. This tier takes returns up to and including 20 yards, zero and negative
            ' ones too; 21 moves to the next tier.
            If pretob = 1 Then


                ' On the out-of-bounds path the whistle plays for every outcome. checkpen was
                ' already mapped for penalties-off above.
                Call soundrunningwhistle()
                ' Each call sets exactly one outcome flag to True: safetypuntinjury1 for case 1,
                ' safetykickhold for a penalty, one of the two fumble flags, or
                ' safetykickresolution otherwise. None of these flags is cleared here.
                Select Case checkpen
                    ' Case 1 writes nothing to Gamesummary; only the injury flag is set.
                    Case 1
                        ' The message matches the ordinary stop's word for word, so on screen an
                        ' injury looks like a plain stop; only safetypuntinjury1 lets the next
                        ' step tell them apart.
                        pbp.Text = "He's out of bounds after returning it " & puntreturnyds & " yards to " & YLlocation & "..."
                        ' Refresh repaints pbp at once. This method runs on the UI thread, and the
                        ' new text would otherwise wait until the message loop handles the paint.
                        pbp.Refresh()
                        ' Besides pbp and Timer3, this flag is the only change made in case 1.
                        ' Yardline has already moved, so whatever handles the injury starts from
                        ' the new spot.
                        safetypuntinjury1 = True
                        ' A speeed of exactly 1990 gets a smaller multiplier: 1990 × 2.5 = 4975 ms
                        ' instead of 1990 × 3 = 5970 ms. Penalties and fumbles use the 3 and 4
                        ' pair, so their text stays on screen longer.
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    Case 2
                        ' The penalty wording gives only the spot, not the yards returned.
                        pbp.Text = "He's out of bounds after returning it to " & YLlocation & "... but hang on, there are flags on the field."
                        pbp.Refresh()
                        ' WinForms Timer.Interval must be at least 1, so speeed has to be positive
                        ' here; at speeed 1000 the penalty text gets 4000 ms.
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        ' Both hposssb branches append the same text, so in a penalty entry the
                        ' side in possession changes nothing; only the free-kick test chooses
                        ' between the two line shapes.
                        If hposssb.Visible = True Then
                            ' The literal must match exactly the text puntORsafety holds for a
                            ' free kick, and that same text is printed in the line. A free kick
                            ' has no down, so "- & --" fills the down-and-distance slot.
                            If puntORsafety = "sends the free kick" Then
                                ' After the down slot come YLspace, "@ ", priorside and
                                ' prioryardline, then the item selected in playerchooser,
                                ' puntORsafety, puntlength and kickreturner. The return yards
                                ' follow, with "(ob)" on every out-of-bounds path.
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                ' For anything other than a free kick, the slot holds Down and
                                ' Distancesb.Text, so Down 4 with Distancesb showing 6 begins the
                                ' line "4 & 6".
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                        End If
                        ' The penalty entry is written without the clock and score footer that the
                        ' ordinary stop adds.
                        Gamesummary.Refresh()
                        safetykickhold = True
                    ' Here that covers 3 through 101 and the mapped 11, so every value other than
                    ' 1 and 2 writes the play line and footer and sets safetykickresolution.
                    Case Else
                        pbp.Text = "He's out of bounds after returning it " & puntreturnyds & " yards to " & YLlocation & "..."
                        pbp.Refresh()
                        ' Only the ordinary stop appends the time and score footer after its play
                        ' line.
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                            ' Keep Timeforsum() ahead of the footer line, which reads timetosumm.
                            Timeforsum()
                            ' The leader's score comes first, followed by that team's vraw(27) or
                            ' hraw(27); a tie shows only the score. For example, vscore 14 and
                            ' hscore 21 give "21-14 " followed by hraw(27).
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            ' The footer names hraw(0) when hposssb is visible and vraw(0)
                            ' otherwise, then shows the clock, quarter and score.
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        End If
                        ' One Refresh after both appends paints the play line and its footer
                        ' together.
                        Gamesummary.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                        safetykickresolution = True
                End Select

            Else  'the else here is for whether they're playing with TOB on or off.

                ' The weather re-roll only yields 3 to 8, so a 2 that reaches this line came from
                ' the penalty roll.
                If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
                ' No sound plays before this Select; each case picks its own, soundtackle for the
                ' stops and the penalty and soundfumble for 3 to 8.
                Select Case checkpen
                    Case 1
                        Call soundtackle()
                        ' specialTeamsTackle runs only in the injury and ordinary-stop cases of
                        ' the tackled paths; no out-of-bounds path in this method calls it.
                        Call specialTeamsTackle()
                        pbp.Text = "He's brought down after returning it " & puntreturnyds & " yards to " & YLlocation & "..."
                        pbp.Refresh()
                        safetypuntinjury1 = True
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    Case 2
                        ' Unlike case 1 and the ordinary stop, the penalty case does not call
                        ' specialTeamsTackle().
                        Call soundtackle()
                        ' This penalty message begins with lower-case "and" and leaves out the
                        ' yardage, while the log line below still records puntreturnyds.
                        pbp.Text = "and he's brought down at " & YLlocation & "... but hang on, there are flags on the field."
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                ' Tackled entries end in "yards" with no "(ob)" suffix; otherwise
                                ' they are built exactly like the out-of-bounds entries.
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")

                            End If
                        End If
                        Gamesummary.Refresh()
                        safetykickhold = True
                    ' Example: weathernumber 7 and a kept roll of 9 with offset 0 go to the
                    ' re-roll, which might give 4; that lands here and sets safetyKRfum_lost.
                    Case 3 To 8
                        Call soundfumble()
                        ' A fumble writes nothing to Gamesummary; only one of the two fumble flags
                        ' is set.
                        pbp.Text = "He's hit at " & YLlocation & ", and the ball comes OUT!  FUMBLE!  Who has it???"
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        ' 3, 4 and 5 lose the ball, while 6, 7 and 8 keep it, so a weather re-roll
                        ' splits evenly between the two.
                        If checkpen < 6 Then safetyKRfum_lost = True Else safetyKRfumretain = True
                    ' Here Case Else sees 9 and above, apart from a 9 re-rolled in bad weather,
                    ' plus the mapped 11.
                    Case Else
                        Call specialTeamsTackle()
                        Call soundtackle()
                        pbp.Text = "He's brought down after returning it " & puntreturnyds & " yards to " & YLlocation & "..."
                        pbp.Refresh()
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")

                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")

                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                            Timeforsum()
                            ' With vscore 10 and hscore 3, currentScore is "10-3 " followed by
                            ' vraw(27).
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        End If
                        Gamesummary.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                        safetykickresolution = True
                End Select
            End If
        ElseIf puntreturnyds <= 40 Then
            ' This tier takes returns of 21 through 40 yards; a 41-yard return goes to the last
            ' tier.
            If pretob = 1 Then
                Call soundrunningwhistle()
                ' The same test already ran right after the roll, so this line only changes
                ' checkpen if PenaltyBOX.Text changed in between.
                If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
                Select Case checkpen
                    Case 1
                        ' The out-of-bounds messages of this tier give the spot only, never the
                        ' yards returned; the log line still carries puntreturnyds.
                        pbp.Text = "They finally force him out of bounds at " & YLlocation & "!"
                        pbp.Refresh()
                        safetypuntinjury1 = True
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    Case 2
                        pbp.Text = "They finally force him out of bounds at " & YLlocation & "!  Hang on though, there are flags on the field."
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                        End If
                        Gamesummary.Refresh()
                        safetykickhold = True
                    Case Else
                        pbp.Text = "They finally force him out of bounds at " & YLlocation & "!"
                        pbp.Refresh()
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            ' With qtr 3 the footer shows "(3Q)", and the whole line is framed by
                            ' "--- " and " ---".
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        End If
                        Gamesummary.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                        safetykickresolution = True
                End Select
            Else
                If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
                ' Every case in this tackled tier plays soundwrapgoodplay except the fumble, which
                ' plays soundfumble.
                Select Case checkpen
                    Case 1
                        Call soundwrapgoodplay()
                        Call specialTeamsTackle()
                        pbp.Text = "He's finally brought down after returning it " & puntreturnyds & " yards to " & YLlocation & "!"
                        pbp.Refresh()
                        safetypuntinjury1 = True
                        ' At speeed 1990 the injury message stays 4975 ms, the same as an ordinary
                        ' stop of this length.
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    Case 2
                        Call soundwrapgoodplay()
                        ' As in the short tier, the penalty case skips specialTeamsTackle and its
                        ' message omits the yardage.
                        pbp.Text = "and he's finally brought down at " & YLlocation & "! Hang on though, there are flags on the field."
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")

                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                        End If
                        Gamesummary.Refresh()
                        safetykickhold = True
                    Case 3 To 8
                        Call soundfumble()
                        ' With hraw(464) at 2 and hNoinjury at 0, a roll of 3 survives the
                        ' threshold, lands here and sets safetyKRfum_lost.
                        pbp.Text = "He's finally caught at " & YLlocation & ", and the ball comes OUT!  FUMBLE!  Who has it???"
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        ' As above, 3 to 5 lose the ball and 6 to 8 keep it.
                        If checkpen < 6 Then safetyKRfum_lost = True Else safetyKRfumretain = True
                    Case Else
                        Call specialTeamsTackle()
                        Call soundwrapgoodplay()
                        pbp.Text = "He's finally brought down after returning it " & puntreturnyds & " yards to " & YLlocation & "!"
                        pbp.Refresh()
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                            Timeforsum()
                            ' With vscore 3 and hscore 3, no team name is added and currentScore
                            ' is just "3-3".
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")

                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        End If
                        Gamesummary.Refresh()
                        ' Ordinary stops of up to 40 yards use 2.5 and 3, so at speeed 1000 the
                        ' interval is 3000 ms.
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                        safetykickresolution = True
                End Select

            End If
        Else
            ' Returns over 40 yards, for example 55, reach this tier; its out-of-bounds wording
            ' has no fumble case either.
            If pretob = 1 Then
                If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
                ' This sound plays before the Select, so it is heard for every outcome of a long
                ' out-of-bounds return, penalty included.
                Call soundwrapgoodplay()
                Select Case checkpen
                    Case 1
                        ' None of the messages on this path prints puntreturnyds; only the log
                        ' line records the yards.
                        pbp.Text = "He's FINALLY forced out of bounds after returning it to " & YLlocation & "!  What a return!"
                        pbp.Refresh()
                        safetypuntinjury1 = True
                        ' This out-of-bounds injury case keeps the 2.5 and 3 pacing, 4975 ms at
                        ' speeed 1990, while the tackled injury case of this tier uses 3 and 4.
                        If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    Case 2
                        pbp.Text = "He's FINALLY forced out of bounds at " & YLlocation & "!  Hang on, there are flags on the field."
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                        End If
                        Gamesummary.Refresh()
                        safetykickhold = True
                    ' Every value other than 1 and 2 ends here, the fumble values 3 to 8 included,
                    ' with a full entry and safetykickresolution.
                    Case Else
                        pbp.Text = "He's FINALLY forced out of bounds at " & YLlocation & "!  What a return!"
                        pbp.Refresh()
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards (ob)")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        End If
                        Gamesummary.Refresh()
                        ' Returns over 40 yards use the longer 3 and 4 multipliers even for an
                        ' ordinary stop.
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        safetykickresolution = True
                End Select
            Else
                If checkpen = 2 And TeamSelect.PenaltyBOX.Text = "OFF" Then checkpen = 11
                ' As in the middle tier, soundwrapgoodplay plays on every case but the fumble, and
                ' specialTeamsTackle runs on the injury and ordinary-stop cases.
                Select Case checkpen
                    Case 1
                        Call soundwrapgoodplay()
                        Call specialTeamsTackle()
                        pbp.Text = "He's FINALLY caught from behind and brought down at " & YLlocation & "!  What a return!"
                        pbp.Refresh()
                        safetypuntinjury1 = True
                        ' On a return over 40 yards, even the injury case gets the longer 3 and 4
                        ' pacing.
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                    Case 2
                        Call soundwrapgoodplay()
                        pbp.Text = "He's FINALLY brought down at " & YLlocation & "!  Hang on though, there are flags on the field."
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If

                        End If
                        Gamesummary.Refresh()
                        safetykickhold = True
                    Case 3 To 8
                        Call soundfumble()
                        ' The long tier words the fumble as a strip, but the flags set below split
                        ' 3 to 5 and 6 to 8 exactly as in the shorter tiers.
                        pbp.Text = "He's FINALLY caught at " & YLlocation & ", and the ball is stripped free!  FUMBLE!  Who has it???"
                        pbp.Refresh()
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        ' As above, 3 to 5 lose the ball and 6 to 8 keep it.
                        If checkpen < 6 Then safetyKRfum_lost = True Else safetyKRfumretain = True
                    Case Else
                        Call soundwrapgoodplay()
                        Call specialTeamsTackle()
                        ' This message repeats the injury case's text exactly, so only the flag
                        ' set below tells the two apart.
                        pbp.Text = "He's FINALLY caught from behind and brought down at " & YLlocation & "!  What a return!"
                        pbp.Refresh()
                        If hposssb.Visible = True Then
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        Else
                            If puntORsafety = "sends the free kick" Then
                                Gamesummary.AppendText(Environment.NewLine & "- & --" & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            Else
                                Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & playerchooser.SelectedItem & " " & puntORsafety & " " & puntlength & " yards -- returned by " & kickreturner & " " & puntreturnyds & " yards")
                            End If
                            Timeforsum()
                            If vscore > hscore Then currentScore = vscore & "-" & hscore & " " & vraw(27) Else If vscore < hscore Then currentScore = hscore & "-" & vscore & " " & hraw(27) Else If vscore = hscore Then currentScore = vscore & "-" & hscore
                            Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                        End If
                        Gamesummary.Refresh()
                        ' At speeed 2000 this ordinary stop waits 8000 ms, against 6000 ms for a
                        ' stop of 40 yards or less.
                        If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        safetykickresolution = True
                End Select
            End If
        End If

    End Sub

End Class
