' Resolves the quarterback's throw on a two-point conversion attempt. It rolls against an adjusted
' throw rating to set passresult, then picks a target receiver by a rating-weighted draw or by
' favouring three preferred players. Names and ratings come from the raw arrays of the side on
' offense, and vposssb's visibility selects the visitor side. Results leave only through shared
' fields (passresult, receivername, QBthrowrating), the play-by-play label and the twopointpassEND
' or twopointpassSCRAM flag, and Timer3's interval is set last.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dice.Next is used with an exclusive upper bound here, so Next(1, 101) gives 1 to 100,
    ''' Next(1, 11) gives 1 to 10 and Next(0, 8) indexes WR slots 0 to 7. A receiver is picked for
    ''' every outcome, though within this method receivername is read only by the final throw
    ''' message.
    ''' </summary>
    Sub Action2ptpassMID()
        ' A completion needs this roll to be at or below the adjusted QBthrowrating computed next;
        ' higher rolls are sorted into failure kinds by their exact value.
        Dim punt As Integer = Dice.Next(1, 101)
        ' When the visitor has the ball (vposssb shown), the home side's hpdSTAR value is
        ' subtracted, otherwise the visitor's vpdSTAR, and 42 is added either way. Example: rating
        ' 60 against a value of 50 gives 60 - 50 + 42 = 52. The shared field itself is changed, so
        ' the adjusted value remains in QBthrowrating after the call.
        If vposssb.Visible = True Then
            QBthrowrating = (QBthrowrating - CInt(hpdSTAR.Text)) + 42
        Else : QBthrowrating = (QBthrowrating - CInt(vpdSTAR.Text)) + 42
        End If
        ' defenseeffect 4, 5 or 6 lowers the target by 10 and 2 or 3 raises it by 10; any other
        ' value leaves it alone, so 52 with a 4 becomes 42.
        If defenseeffect = 4 Or defenseeffect = 5 Or defenseeffect = 6 Then
            QBthrowrating = QBthrowrating - 10
        ElseIf defenseeffect = 2 Or defenseeffect = 3 Then
            QBthrowrating = QBthrowrating + 10
        End If
        ' Example with a rating of 42: a roll of 40 is a completion (1), 45 an interception (-1),
        ' 44 a sack (-2) and 43 falls to 0.
        If punt > QBthrowrating Then
            Select Case punt
                ' These lists only matter for rolls above the rating, so a high rating takes the
                ' low entries out of play; with a rating of 70, only 75, 79, 89 and 99 can give
                ' -1.
                Case 15, 19, 25, 29, 35, 39, 45, 49, 55, 59, 65, 69, 75, 79, 89, 99  'int
                    passresult = -1
                ' No later branch tests for -2, so it reaches the final Else and prints the throw
                ' message just like 0 or 1.
                Case 14, 18, 24, 28, 34, 38, 44, 48, 54, 58, 64, 68, 74, 78, 88, 98  'sack
                    passresult = -2
                Case Else
                    passresult = 0
            End Select
        Else
            passresult = 1
        End If
        ' defenseeffect 6 both costs 10 rating points above and turns an interception into 0 here,
        ' before any scramble roll.
        If passresult = -1 And defenseeffect = 6 Then passresult = 0
        ' For passers with passerscram of 80 or more, an interception becomes a scramble (-11)
        ' when Dice.Next(1, 3) gives 2, about one time in two; otherwise -1 stays.
        If passresult = -1 And passerscram >= 80 Then
            Dim sack As Integer = Dice.Next(1, 3)
            If sack = 2 Then 'SCRAM
                passresult = -11
            Else : passresult = -1
            End If
        ElseIf passresult = -1 Then
            ' Other passers scramble only on a 2 out of 1 to 9, one time in nine.
            Dim sack As Integer = Dice.Next(1, 10)
            If sack = 2 Then 'SCRAM
                passresult = -11
            Else : passresult = -1
            End If
        End If
        ' Both -1 and -11 are cleared only for pass types 0 and 1; other pass types keep them.
        If (Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 1) And (passresult = -1 Or passresult = -11) Then
            ' Passtype is read by position here but by item text in the receiver Select below, so
            ' reordering its items changes both.
            passresult = 0 'keep it to 1-on-1
        End If
        'BUILD THE VISITOR TEAM 2nd LEVEL RECEIVER NAMES & ARRAY
        Dim r() As String = {"", "", "", "", "", "", "", ""} : Dim ir(7) As Integer
        ' Eight WR slots hold names in r and draw weights in ir, five RB slots use rb and irb.
        ' Injured slots keep an empty name and weight 0, so weighted draws cannot land on them and
        ' the r(z) <> "" checks skip them.
        Dim rb() As String = {"", "", "", "", ""} : Dim irb(4) As Integer
        If vposssb.Visible = True Then
            ' WR records sit 11 entries apart starting at 115, with the rating 6 entries after the
            ' name; +2 keeps even a rating of 0 drawable, e.g. a raw 10 gives weight 12. CInt
            ' throws if that entry is not numeric.
            If vWR1injured = False Then
                r(0) = vraw(115)
                ir(0) = CInt(vraw(121)) + 2
            End If
            If vWR2injured = False Then
                r(1) = vraw(126)
                ir(1) = CInt(vraw(132)) + 2
            End If
            If vWR3injured = False Then
                r(2) = vraw(137)
                ir(2) = CInt(vraw(143)) + 2
            End If
            If vWR4injured = False Then
                r(3) = vraw(148)
                ir(3) = CInt(vraw(154)) + 2
            End If
            If vWR5injured = False Then
                r(4) = vraw(159)
                ir(4) = CInt(vraw(165)) + 2
            End If
            If vWR6injured = False Then
                r(5) = vraw(170)
                ir(5) = CInt(vraw(176)) + 2
            End If
            If vWR7injured = False Then
                r(6) = vraw(181)
                ir(6) = CInt(vraw(187)) + 2
            End If
            If vWR8injured = False Then
                r(7) = vraw(192)
                ir(7) = CInt(vraw(198)) + 2
            End If
            ' RB records use the same 11-entry layout starting at 60.
            If vRB1injured = False Then
                rb(0) = vraw(60)
                irb(0) = CInt(vraw(66)) + 2
            End If
            If vRB2injured = False Then
                rb(1) = vraw(71)
                irb(1) = CInt(vraw(77)) + 2
            End If
            If vRB3injured = False Then
                rb(2) = vraw(82)
                irb(2) = CInt(vraw(88)) + 2
            End If
            If vRB4injured = False Then
                rb(3) = vraw(93)
                irb(3) = CInt(vraw(99)) + 2
            End If
            If vRB5injured = False Then
                rb(4) = vraw(104)
                irb(4) = CInt(vraw(110)) + 2
            End If
        Else : 'BUILD THE HOME TEAM 2nd LEVEL RECEIVER NAMES & ARRAY
            ' Same steps on hraw and the home injury flags; both blocks must use the same indices.
            If hWR1injured = False Then
                r(0) = hraw(115)
                ir(0) = CInt(hraw(121)) + 2
            End If
            If hWR2injured = False Then
                r(1) = hraw(126)
                ir(1) = CInt(hraw(132)) + 2
            End If
            If hWR3injured = False Then
                r(2) = hraw(137)
                ir(2) = CInt(hraw(143)) + 2
            End If
            If hWR4injured = False Then
                r(3) = hraw(148)
                ir(3) = CInt(hraw(154)) + 2
            End If
            If hWR5injured = False Then
                r(4) = hraw(159)
                ir(4) = CInt(hraw(165)) + 2
            End If
            If hWR6injured = False Then
                r(5) = hraw(170)
                ir(5) = CInt(hraw(176)) + 2
            End If
            If hWR7injured = False Then
                r(6) = hraw(181)
                ir(6) = CInt(hraw(187)) + 2
            End If
            If hWR8injured = False Then
                r(7) = hraw(192)
                ir(7) = CInt(hraw(198)) + 2
            End If
            If hRB1injured = False Then
                rb(0) = hraw(60)
                irb(0) = CInt(hraw(66)) + 2
            End If
            If hRB2injured = False Then
                rb(1) = hraw(71)
                irb(1) = CInt(hraw(77)) + 2
            End If
            If hRB3injured = False Then
                rb(2) = hraw(82)
                irb(2) = CInt(hraw(88)) + 2
            End If
            If hRB4injured = False Then
                rb(3) = hraw(93)
                irb(3) = CInt(hraw(99)) + 2
            End If
            If hRB5injured = False Then
                rb(4) = hraw(104)
                irb(4) = CInt(hraw(110)) + 2
            End If
        End If
        ' SNAKE, RACEHORSE and PROF get a name only when the player named in raw entries 413, 414
        ' and 415 is among the filled slots; otherwise they stay empty and the preference steps
        ' below fall back.
        Dim margin As Integer = 0
        Dim SNAKE As String = "" : Dim RACEHORSE As String = "" : Dim PROF As String = ""
        If vposssb.Visible = True Then
            Do Until margin > 7
                If r(margin) = vraw(413) Then SNAKE = r(margin)
                If r(margin) = vraw(414) Then RACEHORSE = r(margin)
                If r(margin) = vraw(415) Then PROF = r(margin)
                margin = margin + 1
            Loop
            margin = 0
            ' Backs are scanned too, so a preferred player can be an RB; a later match overwrites
            ' an earlier one.
            Do Until margin > 4
                If rb(margin) = vraw(413) Then SNAKE = rb(margin)
                If rb(margin) = vraw(414) Then RACEHORSE = rb(margin)
                If rb(margin) = vraw(415) Then PROF = rb(margin)
                margin = margin + 1
            Loop

        Else
            Do Until margin > 7
                If r(margin) = hraw(413) Then SNAKE = r(margin)
                If r(margin) = hraw(414) Then RACEHORSE = r(margin)
                If r(margin) = hraw(415) Then PROF = r(margin)
                margin = margin + 1
            Loop
            margin = 0
            Do Until margin > 4
                If rb(margin) = hraw(413) Then SNAKE = rb(margin)
                If rb(margin) = hraw(414) Then RACEHORSE = rb(margin)
                If rb(margin) = hraw(415) Then PROF = rb(margin)
                margin = margin + 1
            Loop
        End If
        margin = 0
        ' location holds cumulative upper bounds for up to 13 slots: 0 to 7 for WRs and 8 to 12
        ' for RBs when both are drawn together.
        Dim location(12) As Integer
        ' Starting at 1 makes location(i) = total - 1 equal the sum of weights up to slot i.
        Dim recievertotal As Integer = 1
        receivername = ""
        ' punt2 picks which preferred receiver to favour; punt3 chooses between a weighted draw
        ' and that preference step.
        Dim punt2 As Integer = Dice.Next(1, 101)
        Dim punt3 As Integer = Dice.Next(1, 11)
        ' Matched by item text: the six listed plays take the long path, Screen Pass has its own,
        ' and any other text is treated as short or medium.
        Select Case Passtype.SelectedItem
            Case "Quick Out", "Quick Slant", "Long Flag", "Long Post", "Hail Mary", "Long Streak"    'LONG PASS
                ' punt3 of 6 to 10, half the time, does a rating-weighted draw over WRs only; 1 to
                ' 5 uses punt2's preference step.
                If punt3 > 5 Then   'choose someone beyond the 1st level
                    Do Until margin > 7
                        recievertotal = recievertotal + ir(margin)
                        location(margin) = recievertotal - 1
                        margin = margin + 1
                    Loop
                    margin = 0
                    ' locator runs from 1 to the total weight, and the scan takes the first slot
                    ' whose bound reaches it. Example: WR weights 5 and 3 with the rest 0 give
                    ' bounds 5, 8, 8 and so on; locator 1 to 5 picks r(0) and 6 to 8 picks r(1),
                    ' odds 5 in 8 against 3 in 8. A zero-weight slot repeats the previous bound
                    ' and is never first to reach locator.
                    Dim locator As Integer = Dice.Next(1, recievertotal)
                    Do Until receivername <> ""
                        If locator <= location(margin) Then
                            receivername = r(margin)
                        Else : margin = margin + 1
                            ' Running past all 13 bounds restarts the scan with a fresh locator;
                            ' in a WR-only draw, bounds 8 to 12 stay 0 and never match.
                            If margin = 13 Then margin = 0 : locator = Dice.Next(1, recievertotal)
                        End If
                    Loop
                Else
                    ' With punt2 from 1 to 100, the four bands get 36, 25, 19 and 20 chances in
                    ' 100.
                    Select Case punt2
                        ' SNAKE first, then RACEHORSE, then PROF; only if all three are empty does
                        ' it draw WR slots until a non-empty name comes up.
                        Case 0 To 36    'SNAKE most likely
                            If SNAKE <> "" Then : receivername = SNAKE
                            ElseIf RACEHORSE <> "" Then : receivername = RACEHORSE
                            ElseIf PROF <> "" Then : receivername = PROF
                            Else
                                Dim z As Integer = Dice.Next(0, 8)
                                Do Until receivername <> ""
                                    If r(z) <> "" Then : receivername = r(z)
                                    Else : z = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                        ' With SNAKE empty this band goes straight to PROF without trying
                        ' RACEHORSE; with SNAKE set it tries RACEHORSE, then PROF. Each path ends
                        ' in the same random non-empty WR draw.
                        Case 37 To 61   'RACEHORSE most likely
                            If SNAKE = "" Then : If PROF <> "" Then : receivername = PROF
                                Else
                                    Dim z As Integer = Dice.Next(0, 8)
                                    Do Until receivername <> ""
                                        If r(z) <> "" Then : receivername = r(z)
                                        Else : z = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            Else : If RACEHORSE <> "" Then : receivername = RACEHORSE
                                Else : If PROF <> "" Then : receivername = PROF
                                    Else
                                        Dim z As Integer = Dice.Next(0, 8)
                                        Do Until receivername <> ""
                                            If r(z) <> "" Then : receivername = r(z)
                                            Else : z = Dice.Next(0, 8)
                                            End If
                                        Loop
                                    End If
                                End If
                            End If
                        ' PROF is tried only when both SNAKE and RACEHORSE are set; if either is
                        ' empty the pick is a random non-empty WR, even when PROF is set.
                        Case 62 To 80   'PROF most likely
                            If SNAKE = "" Or RACEHORSE = "" Then
                                Dim z As Integer = Dice.Next(0, 8)
                                Do Until receivername <> ""
                                    If r(z) <> "" Then : receivername = r(z)
                                    Else : z = Dice.Next(0, 8)
                                    End If
                                Loop
                            Else
                                If PROF <> "" Then : receivername = PROF
                                Else
                                    Dim z As Integer = Dice.Next(0, 8)
                                    Do Until receivername <> ""
                                        If r(z) <> "" Then : receivername = r(z)
                                        Else : z = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            End If
                        ' Up to 11 random WR checks look for someone who is none of the three
                        ' preferred names; margin is reused to count the misses.
                        Case Else   'RANDOM
                            margin = 0
                            Dim z As Integer = Dice.Next(0, 8)
                            Do Until receivername <> "" Or margin > 10
                                If r(z) <> "" And r(z) <> SNAKE And r(z) <> RACEHORSE And r(z) <> PROF Then
                                    receivername = r(z)
                                Else
                                    z = Dice.Next(0, 8)
                                    margin = margin + 1
                                End If
                            Loop
                            margin = 0
                            ' If every check missed, any non-empty WR is accepted, starting from
                            ' the last drawn slot, so a preferred player can still be picked.
                            If receivername = "" Then
                                Do Until receivername <> ""
                                    If r(z) <> "" Then
                                        receivername = r(z)
                                    Else : z = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                    End Select

                End If
            ' Screen passes go to a WR only when punt3 is exactly 8, one time in ten; otherwise a
            ' back is drawn by RB weights.
            Case "Screen Pass"  'SCREEN
                margin = 0
                If punt3 = 8 Then   'choose someone beyond the 1st level WRs
                    Do Until margin > 7
                        recievertotal = recievertotal + ir(margin)
                        location(margin) = recievertotal - 1
                        margin = margin + 1
                    Loop
                    margin = 0
                    Dim locator As Integer = Dice.Next(1, recievertotal)
                    Do Until receivername <> ""
                        If locator <= location(margin) Then
                            receivername = r(margin)
                        Else : margin = margin + 1
                            If margin = 13 Then margin = 0 : locator = Dice.Next(1, recievertotal)
                        End If
                    Loop
                Else    'Choose a RB
                    ' Same cumulative draw over the five RB slots, with bounds in location(0) to
                    ' location(4).
                    Do Until margin > 4
                        recievertotal = recievertotal + irb(margin)
                        location(margin) = recievertotal - 1
                        margin = margin + 1
                    Loop
                    margin = 0
                    Dim locator As Integer = Dice.Next(1, recievertotal)
                    Do Until receivername <> ""
                        If locator <= location(margin) Then
                            receivername = rb(margin)
                        Else : margin = margin + 1
                            ' Wraps at 5 rather than 13 because only the RB bounds were filled.
                            If margin = 5 Then margin = 0 : locator = Dice.Next(1, recievertotal)
                        End If
                    Loop
                End If
            ' Short and medium plays: half the time a weighted draw over WRs and RBs together,
            ' otherwise the same preference bands as the long path, whose fallbacks draw WRs only.
            Case Else   'SHORT OR MEDIUM
                If punt3 > 5 Then   'choose any receiver on the roster
                    Do Until margin > 7
                        recievertotal = recievertotal + ir(margin)
                        location(margin) = recievertotal - 1
                        margin = margin + 1
                    Loop
                    margin = 0
                    ' RB bounds continue the WR running total into location(8) to location(12), so
                    ' one locator covers all 13 slots. Example: WR weights summing to 20 and a
                    ' single weighted back of 4 put that back's bound at 24, so it wins 4 draws in
                    ' 24.
                    Do Until margin > 4
                        recievertotal = recievertotal + irb(margin)
                        location(margin + 8) = recievertotal - 1
                        margin = margin + 1
                    Loop
                    margin = 0
                    Dim locator As Integer = Dice.Next(1, recievertotal)
                    Do Until receivername <> ""
                        If locator <= location(margin) Then
                            ' Slots 8 and up map back to rb by subtracting 8.
                            If margin < 8 Then
                                receivername = r(margin)
                            Else : receivername = rb(margin - 8)
                            End If
                        Else : margin = margin + 1
                            If margin = 13 Then margin = 0 : locator = Dice.Next(1, recievertotal)
                        End If
                    Loop
                Else
                    ' Same four bands and fallbacks as the long-pass preference step; a change to
                    ' one copy needs the same change here.
                    Select Case punt2
                        Case 0 To 36    'SNAKE most likely
                            If SNAKE <> "" Then : receivername = SNAKE
                            ElseIf RACEHORSE <> "" Then : receivername = RACEHORSE
                            ElseIf PROF <> "" Then : receivername = PROF
                            Else
                                Dim z As Integer = Dice.Next(0, 8)
                                Do Until receivername <> ""
                                    If r(z) <> "" Then : receivername = r(z)
                                    Else : z = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                        Case 37 To 61   'RACEHORSE most likely
                            If SNAKE = "" Then : If PROF <> "" Then : receivername = PROF
                                Else
                                    Dim z As Integer = Dice.Next(0, 8)
                                    Do Until receivername <> ""
                                        If r(z) <> "" Then : receivername = r(z)
                                        Else : z = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            Else : If RACEHORSE <> "" Then : receivername = RACEHORSE
                                Else : If PROF <> "" Then : receivername = PROF
                                    Else
                                        Dim z As Integer = Dice.Next(0, 8)
                                        Do Until receivername <> ""
                                            If r(z) <> "" Then : receivername = r(z)
                                            Else : z = Dice.Next(0, 8)
                                            End If
                                        Loop
                                    End If
                                End If
                            End If
                        Case 62 To 80   'PROF most likely
                            If SNAKE = "" Or RACEHORSE = "" Then
                                Dim z As Integer = Dice.Next(0, 8)
                                Do Until receivername <> ""
                                    If r(z) <> "" Then : receivername = r(z)
                                    Else : z = Dice.Next(0, 8)
                                    End If
                                Loop
                            Else
                                If PROF <> "" Then : receivername = PROF
                                Else
                                    Dim z As Integer = Dice.Next(0, 8)
                                    Do Until receivername <> ""
                                        If r(z) <> "" Then : receivername = r(z)
                                        Else : z = Dice.Next(0, 8)
                                        End If
                                    Loop
                                End If
                            End If
                        Case Else   'RANDOM
                            margin = 0
                            Dim z As Integer = Dice.Next(0, 8)
                            Do Until receivername <> "" Or margin > 10
                                If r(z) <> "" And r(z) <> SNAKE And r(z) <> RACEHORSE And r(z) <> PROF Then
                                    receivername = r(z)
                                Else
                                    z = Dice.Next(0, 8)
                                    margin = margin + 1
                                End If
                            Loop
                            margin = 0
                            If receivername = "" Then
                                Do Until receivername <> ""
                                    If r(z) <> "" Then
                                        receivername = r(z)
                                    Else : z = Dice.Next(0, 8)
                                    End If
                                Loop
                            End If
                    End Select
                End If
        End Select


        ' -1 is shown as the passer going down, with the tackle-for-loss sound, and ends the
        ' attempt.
        If passresult = -1 Then 'INTERCEPTION / SACKED!
            passrandomizer = Dice.Next(1, 5)
            soundTFL()
            Select Case passrandomizer
                Case 1 : pbp.Text = "He's HIT AND DROPPED!"
                Case 2 : pbp.Text = "DOWN goes " + passer + "!"
                Case 3 : pbp.Text = "...and he'll be SACKED!"
                Case 4 : pbp.Text = "He's HIT FROM BEHIND and sacked!"
            End Select
            twopointpassEND = True
        ElseIf passresult = -11 Then 'SCRAMBLING
            ' -11 sets twopointpassSCRAM rather than twopointpassEND and refreshes the label at
            ' once.
            pbp.Text = passer + " is going to run for it!"
            soundrunning()
            pbp.Refresh() : twopointpassSCRAM = True
        Else 'COMPLETED PASS
            ' Every other value (1, 0 and -2) shows the throw to receivername and ends the
            ' attempt; this method writes no catch result.
            pbp.Text = passer + " throws for " + receivername + "..."
            twopointpassEND = True
        End If
        ' Timer3's interval becomes twice speeed on every path.
        pbp.Refresh() : Timer3.Interval = speeed * 2
    End Sub



End Class
