Imports System
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Math
Imports System.ComponentModel
Imports System.Console
Imports System.Media
Imports WindowsApplication1.My


Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finishes a completed pass. A catch point that reaches the goal line scores six and credits
    ''' passing and receiving lines. Otherwise the catch is narrated: a receiver with yards still to
    ''' run only has that run prepared, while one stopped at the catch moves the ball and is
    ''' credited here. vposssb.Visible decides the side with the ball throughout: True means the v
    ''' side, False the h side.
    ''' </summary>
    Private Sub Successfulpass()
        ' remainingyards is what is left to run after the catch. Example: receiveryards 18 with
        ' caughtat 7 gives 11. A catch at or behind the line (caughtat 0 or less) keeps the whole
        ' receiveryards, so receiveryards 6 with caughtat -3 gives 6, not 9.
        If Module1.caughtat > 0 Then
            ' The result has no lower bound. If caughtat were larger than receiveryards the
            ' difference would be negative, and such a value would reach the Case Else of the tier
            ' Select near the end of the run-after-catch path.
            Module1.remainingyards = Module1.receiveryards - Module1.caughtat
        Else
            ' With caughtat exactly 0 both branches give the same figure, since subtracting 0
            ' changes nothing. The split only matters for negative catch points, which keep the
            ' full receiveryards instead of growing it.
            Module1.remainingyards = Module1.receiveryards
        End If

        ' posstut is read only by the touchdown wordings. The non-scoring narration names a side
        ' through specificity instead, which picks vraw or hraw by field position rather than by
        ' possession.
        Dim posstut As String

        ' posstut is the index 465 field of the side with the ball, and the touchdown calls print
        ' it.
        If vposssb.Visible = True Then
            posstut = Module1.vraw(465)
            ' Called only for a v ball. It runs ahead of the receiver search, the dice roll and
            ' every narration, score and stat update below. Hpassdefended takes the same place in
            ' the sequence for an h ball.
            Vpassdefended()
        Else
            posstut = Module1.hraw(465)
            Hpassdefended()
        End If

        ' Cleared first, so it stays False for a receiver who matches no slot or whose tested
        ' field is not above 1.
        Module1.hiFumble = False
        ' The side with the ball is searched. Its 13 name slots sit at indices 60 to 192 in steps
        ' of 11, and the field tested is always two places after the name. Select Case stops at
        ' the first slot equal to receivername, so a repeated name only tests its first slot.
        If vposssb.Visible = True Then
            ' Each Case expression is a vraw element compared for equality with receivername. They
            ' are evaluated top to bottom and the first equal one wins, so later slots are read
            ' only while the earlier ones differ.
            Select Case Module1.receivername
                Case Module1.vraw(60)
                    ' CInt throws InvalidCastException if this field is not numeric text, which
                    ' stops the method before any narration or scoring.
                    If CInt(Module1.vraw(62)) > 1 Then
                        ' hiFumble is only written in this method, never read. Its value after the
                        ' search is left for code that runs later.
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(71)
                    ' CInt rounds fractional text to the nearest whole number, with a tie going to
                    ' the even number. So a field of 1.5 becomes 2 and sets the flag, while 1.4
                    ' becomes 1 and does not.
                    If CInt(Module1.vraw(73)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(82)
                    If CInt(Module1.vraw(84)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(93)
                    If CInt(Module1.vraw(95)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(104)
                    If CInt(Module1.vraw(106)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(115)
                    If CInt(Module1.vraw(117)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(126)
                    If CInt(Module1.vraw(128)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(137)
                    If CInt(Module1.vraw(139)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(148)
                    If CInt(Module1.vraw(150)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(159)
                    If CInt(Module1.vraw(161)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(170)
                    If CInt(Module1.vraw(172)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(181)
                    If CInt(Module1.vraw(183)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.vraw(192)
                    If CInt(Module1.vraw(194)) > 1 Then
                        Module1.hiFumble = True
                    End If

                ' Reached when receivername matches none of the 13 slots.
                Case Else
                    ' Repeats the reset made before the search, so a name with no slot leaves the
                    ' flag False by either route.
                    Module1.hiFumble = False
            End Select
        Else
            ' Mirror of the search above, over hraw, because the h side has the ball.
            Select Case Module1.receivername
                ' String equality in Visual Basic treats Nothing and an empty string as equal. So
                ' an empty or Nothing receivername can match a slot whose name is empty, and that
                ' slot's tested field is then read like any other.
                Case Module1.hraw(60)
                    If CInt(Module1.hraw(62)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(71)
                    If CInt(Module1.hraw(73)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(82)
                    If CInt(Module1.hraw(84)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(93)
                    If CInt(Module1.hraw(95)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(104)
                    If CInt(Module1.hraw(106)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(115)
                    If CInt(Module1.hraw(117)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(126)
                    If CInt(Module1.hraw(128)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(137)
                    If CInt(Module1.hraw(139)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(148)
                    If CInt(Module1.hraw(150)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(159)
                    If CInt(Module1.hraw(161)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(170)
                    If CInt(Module1.hraw(172)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(181)
                    If CInt(Module1.hraw(183)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Module1.hraw(192)
                    If CInt(Module1.hraw(194)) > 1 Then
                        Module1.hiFumble = True
                    End If
                Case Else
                    Module1.hiFumble = False

            End Select
        End If

        ' One roll serves the whole play. Whichever of the touchdown, run-after-catch, tackle or
        ' out-of-bounds blocks runs below switches on this same selectone, so each play gets at
        ' most one wording.
        Dim selectone As Integer
        ' Random.Next leaves out its upper bound, so the roll is 1 to 4. Every Case Else in the
        ' narration blocks below is therefore reached only through the value 7 set next. Pass type
        ' 2 is the exception: its last case is Else, so a roll of 4 lands there as well.
        selectone = Module1.Dice.Next(1, 5)

        ' The flag is consumed here, so it colours only this catch. Any value other than 1 is left
        ' as it is.
        If Module1.wasbatted = 1 Then
            ' Example: wasbatted 1 on entry becomes 0 and forces selectone to 7, while wasbatted 2
            ' is left at 2 and the rolled value stands. Because the flag is cleared here, the next
            ' pass that is not batted gets the ordinary wordings again.
            Module1.wasbatted = 0
            ' 7 matches no numbered Case in any narration block, so the "caught anyway" wordings
            ' are chosen; they speak of a batted or tipped ball.
            selectone = 7
        End If

        ' The v side drives toward 100 and the h side toward 0. The test uses caughtat, the catch
        ' point, not receiveryards. Example: a v ball on the 80 with caughtat 20 gives 100, a
        ' touchdown; an h ball on the 12 with caughtat 12 gives 0, also a touchdown. And and Or
        ' here are not short-circuit, so both halves are always evaluated.
        If ((vposssb.Visible = True And Module1.caughtat + Module1.yardline >= 100) Or (hposssb.Visible = True And Module1.yardline - Module1.caughtat <= 0)) Then

            'This looks like a touchdown, doesn't it!

            If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                ' The cheer plays when the h side has the ball or neutralgamesite is 1. The boo
                ' plays only for a v side score at a non-neutral site. The same rule picks every
                ' crowd sound below.
                soundcatchcheerwhistle()
            Else : soundcatchboowhistle()
            End If

            ' Only indexes 0, 1 and 3 to 9 have touchdown wording here. Indexes 6 to 9 split
            ' further on whether the snap was within 15 yards of the goal being attacked.
            If Passtype.SelectedIndex = 0 Then
                ' The chain below has no final Else. If SelectedIndex is 2, -1 or above 9, no
                ' branch runs and pbp keeps its previous text. The crowd sound already played, and
                ' the score, summary and stats below are still written.
                Select Case selectone
                    Case 1
                        ' On an ordinary catch each numbered case has one chance in four, since
                        ' the roll is 1 to 4.
                        pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 2
                        pbp.Text = "Caught! Was he In bounds?  Yes! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 3
                        pbp.Text = "He makes the catch For the TOUCHDOWN! " + Module1.receivername + "!"
                    Case 4
                        pbp.Text = "He's in! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case Else
                        pbp.Text = "and it's CAUGHT by " + Module1.receivername + " anyway for the TOUCHDOWN!"
                End Select
            ElseIf Passtype.SelectedIndex = 1 Then

                ' Same layout as pass type 0, with four equally likely numbered lines and the
                ' batted-ball line under Case Else.
                Select Case selectone
                    Case 1
                        pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 2
                        pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 3
                        pbp.Text = "He makes the catch for the TOUCHDOWN! " + Module1.receivername + "!"
                    Case 4
                        pbp.Text = "TOUCHDOWN! " + Module1.receivername + " hauls it in!"
                    Case Else
                        pbp.Text = "and " + Module1.receivername + " still comes down with it for the TOUCHDOWN!"
                End Select
            ElseIf Passtype.SelectedIndex = 3 Then

                Select Case selectone
                    Case 1
                        pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 2
                        pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 3
                        pbp.Text = "He makes the catch! TOUCHDOWN " + Module1.receivername + "!"
                    Case 4
                        pbp.Text = "Caught! Was he in bounds?  Yes! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case Else
                        pbp.Text = "and " + Module1.receivername + " brings it in anyway for the TOUCHDOWN!"
                End Select
            ElseIf Passtype.SelectedIndex = 4 Then

                Select Case selectone
                    Case 1
                        pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 2
                        pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 3
                        pbp.Text = "He makes the catch for the TOUCHDOWN! " + Module1.receivername + "!"
                    Case 4
                        pbp.Text = "TOUCHDOWN! " + Module1.receivername + " hauls it in!"
                    Case Else
                        pbp.Text = "and " + Module1.receivername + " STILL makes the grab for the " + posstut + " TOUCHDOWN!"
                End Select
            ElseIf Passtype.SelectedIndex = 5 Then

                Select Case selectone
                    Case 1
                        pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 2
                        pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                    Case 3
                        pbp.Text = "He makes the catch for the TOUCHDOWN! " + Module1.receivername + "!"
                    Case 4
                        pbp.Text = "TOUCHDOWN! " + Module1.receivername + " with the catch!"
                    Case Else
                        pbp.Text = "and " + Module1.receivername + " STILL comes down with it! TOUCHDOWN " + posstut + "!"
                End Select
            ElseIf Passtype.SelectedIndex = 6 Then
                ' And binds tighter than Or in Visual Basic, so this reads as (h ball at or inside
                ' the 15) or (v ball at or beyond the 85). That is a snap within 15 yards of the
                ' goal being attacked. The same test recurs for indexes 7, 8 and 9 and in each
                ' later block.
                If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then

                    ' Inside and outside the zone share the same roll, so an identical selectone
                    ' can give quite different lines depending only on where the snap was.
                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 2
                            pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 3
                            pbp.Text = "He makes the catch! TOUCHDOWN " + Module1.receivername + "!"
                        Case 4
                            pbp.Text = "Caught! Was he in bounds?  Yes! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case Else
                            pbp.Text = Module1.receivername + " hauls it in anyway!  What a catch! TOUCHDOWN " + posstut + "!"
                    End Select
                Else
                    ' Reached when the snap was more than 15 yards from the goal being attacked,
                    ' so these wordings cover longer scoring catches.
                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught! TOUCHDOWN! " + Module1.receivername + " brings it in for " + posstut + "!"
                        Case 2
                            pbp.Text = "He caught it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 3
                            pbp.Text = "He makes the catch! TOUCHDOWN! " + Module1.receivername + "!"
                        Case 4
                            pbp.Text = "Caught! Was he in bounds?  Yes! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case Else
                            pbp.Text = "and it's a DIVING catch for " + Module1.receivername + "! TOUCHDOWN " + posstut + "! What a play on the batted ball!"
                    End Select
                End If
            ElseIf Passtype.SelectedIndex = 7 Then
                ' The zone test reads hposssb for the h half and vposssb for the v half, while
                ' every other side choice reads vposssb alone. The two labels are therefore
                ' expected to show opposite states. With both hidden, this test is False for every
                ' snap.
                If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then

                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 2
                            pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 3
                            pbp.Text = "He makes the catch for the TOUCHDOWN! " + Module1.receivername + "!"
                        Case 4
                            pbp.Text = "TOUCHDOWN! " + Module1.receivername + " with the catch!"
                        Case Else
                            pbp.Text = "and it's CAUGHT by " + Module1.receivername + " anyway for the TOUCHDOWN! What a play!"
                    End Select
                Else
                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught! TOUCHDOWN! " + Module1.receivername + " brings it in for " + posstut + "!"
                        Case 2
                            pbp.Text = "He caught it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 3
                            pbp.Text = "He makes the catch! TOUCHDOWN! " + Module1.receivername + "!"
                        Case 4
                            pbp.Text = "TOUCHDOWN! " + Module1.receivername + " made a magnificent catch!"
                        Case Else
                            pbp.Text = "and " + Module1.receivername + " STILL comes down with it for the TOUCHDOWN! Wow!"
                    End Select
                End If
            ElseIf Passtype.SelectedIndex = 8 Then
                If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then

                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 2
                            pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 3
                            pbp.Text = "He makes the catch for the TOUCHDOWN! " + Module1.receivername + "!"
                        Case 4
                            pbp.Text = "TOUCHDOWN! " + Module1.receivername + " with the catch!"
                        Case Else
                            pbp.Text = "and " + Module1.receivername + " makes a DVING catch of the batted ball for the TOUCHDOWN!"
                    End Select
                Else
                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught! TOUCHDOWN! " + Module1.receivername + " brings in the deep ball for " + posstut + "!"
                        Case 2
                            pbp.Text = "He caught it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "! Wow!"
                        Case 3
                            pbp.Text = "He makes the catch! TOUCHDOWN! " + Module1.receivername + "! Oh my!"
                        Case 4
                            pbp.Text = "TOUCHDOWN! " + Module1.receivername + " catches the big strike!"
                        Case Else
                            pbp.Text = "and it's CAUGHT by " + Module1.receivername + " for the TOUCHDOWN!  What a play on the batted ball!"
                    End Select
                End If
            ElseIf Passtype.SelectedIndex = 9 Then
                If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then

                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 2
                            pbp.Text = "Got it! TOUCHDOWN " + posstut + "! " + Module1.receivername + "!"
                        Case 3
                            pbp.Text = "He makes the catch for the TOUCHDOWN! " + Module1.receivername + "!"
                        Case 4
                            pbp.Text = "TOUCHDOWN! " + Module1.receivername + " with the catch!"
                        Case Else
                            pbp.Text = "and " + Module1.receivername + " MAKES the catch anyway! a DVING catch of the batted ball for the TOUCHDOWN!"
                    End Select
                Else
                    ' Outside the zone, pass type 9 uses all-capital exclamations for every roll,
                    ' and the batted value 7 still has its own line.
                    Select Case selectone
                        Case 1
                            pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + "! I don't believe it!  TOUCHDOWN " + posstut + "!"
                        Case 2
                            pbp.Text = "SOMEONE CAUGHT IT!!! " + Module1.receivername + "! TOUCHDOWN " + posstut + "!!! "
                        Case 3
                            pbp.Text = "CAUGHT! TOUCHDOWN! " + Module1.receivername + "! Unbelievable!"
                        Case 4
                            pbp.Text = "CAUGHT! TOUCHDOWN! " + Module1.receivername + " hauls in the hail mary! Unbelievable!"
                        Case Else
                            pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + "! Unbelievable! He pulled in the batted ball! TOUCHDOWN " + posstut + "!"
                    End Select
                End If
            End If

            ' receiveryards is overwritten with the true distance to the goal line. The log, the
            ' summary and the stat columns then show the scoring gain, not the rolled one.
            ' Example: a v ball on the 72 with receiveryards 40 becomes 28; an h ball on the 9
            ' becomes 9.
            If vposssb.Visible = True Then
                ' Runs after every narration block, and none of those blocks prints a yard figure.
                ' So only the summary line and the stat grids below see this goal-line distance.
                Module1.receiveryards = 100 - Module1.yardline
            Else
                ' For an h ball the distance to the 0 goal line is yardline itself, so a ball on
                ' the 9 credits 9 yards whatever was rolled.
                Module1.receiveryards = Module1.yardline
            End If


            ' Written before Distancesb and downsb are cleared below, because this line reads
            ' Distancesb.Text. Passtype.SelectedItem is an Object, so ToLower is late bound and
            ' the item must be a String. The line reads: down & distance, YLspace, "@ ",
            ' priorside, prioryardline, passer, pass type, receiver, yards, "and a TD", and
            ' Dchoice in brackets.
            Gamesummary.AppendText(Environment.NewLine & Module1.Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & Module1.priorside & " " & Module1.prioryardline & " " & Module1.passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & Module1.receivername & " for " & Module1.receiveryards & " and a TD" & " (vs " & Module1.Dchoice & ")")
            ' Refresh repaints the box at once instead of waiting for the message loop, so the new
            ' line appears while this method is still running. The other Refresh calls below serve
            ' the same purpose for their controls.
            Gamesummary.Refresh()

            ' Called before vscore or hscore gets its six points further down.
            Scoreconv()
            ' pbp already holds the touchdown wording chosen above. This repaint shows it before
            ' the slower summary and grid updates that follow.
            pbp.Refresh()

            ' Timer3.Interval is in milliseconds. A speeed of 1990 waits three times speeed, 5970
            ' ms; any other value waits four times, so 1000 gives 4000 ms.
            If Module1.speeed = 1990 Then
                ' This method only sets Interval; it never starts or stops Timer3. Standard .NET
                ' timers reject an Interval of zero or less, so speeed must be positive for this
                ' and the later Interval assignments to succeed.
                Timer3.Interval = Module1.speeed * 3
            Else : Timer3.Interval = Module1.speeed * 4
            End If

            ' Kept ahead of the summary line, which reads Module1.timetosumm.
            Timeforsum()

            ' While Summary holds only the dashed rule, the first scoring line follows it
            ' directly. Every later entry is preceded by a ten-dash separator.
            If Summary.Text = "---------------------------------------------------------------------------" Then
            Else : Summary.AppendText(Environment.NewLine + "----------")
            End If

            'Example: "2Q 12:32 STA 70-0 Passer to Receiver 27 yd rec"

            If vposssb.Visible = True Then
                ' Only the six points are added here.
                Module1.vscore = Module1.vscore + 6
                ' Vtdsb runs after vscore already holds the new total and before vscoresb is
                ' updated to show it.
                Vtdsb()
                ' The Integer score is assigned to Text through implicit conversion to its decimal
                ' string, so a score of 20 shows as 20.
                vscoresb.Text = Module1.vscore
                vscoresb.Refresh()

                ' The scoring side's score is listed first. timetosumm is left-padded with zeros
                ' to five characters, so "2:05" becomes "02:05". The index 27 field is padded to
                ' four characters. The score pair is padded to seven, so "14-7" gains three
                ' spaces.
                Summary.AppendText(Environment.NewLine + Module1.qtr.ToString + "Q " + Module1.timetosumm.PadLeft(5, "0") + "  " + Module1.vraw(27).ToString.PadRight(4, " ") + " " + (Module1.vscore.ToString + "-" + Module1.hscore.ToString).ToString.PadRight(7, " ") + Module1.passer + " to " + Module1.receivername + " " & Module1.receiveryards & " yd rec")
                ' The ball is placed the PATBOX value away from the goal just crossed, measured in
                ' each side's direction. A selected 2 gives yardline 98 for the v side and 2 for
                ' the h side.
                Module1.yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem) 'sets up the kickoff

            Else
                ' The h score gains its six points at the same point in the sequence as vscore on
                ' the other branch: after the narration, Scoreconv and the summary separator.
                Module1.hscore = Module1.hscore + 6
                Htdsb()

                ' Same implicit Integer-to-text conversion as for vscoresb.
                hscoresb.Text = Module1.hscore
                hscoresb.Refresh()

                ' Same layout as the v line, with hraw and the h score listed first.
                Summary.AppendText(Environment.NewLine + Module1.qtr.ToString + "Q " + Module1.timetosumm.PadLeft(5, "0") + "  " + Module1.hraw(27).ToString.PadRight(4, " ") + " " + (Module1.hscore.ToString + "-" + Module1.vscore.ToString).ToString.PadRight(7, " ") + Module1.passer + " to " + Module1.receivername + " " & Module1.receiveryards & " yd rec")
                ' Unlike the CInt used for the v side, this relies on implicit conversion of
                ' SelectedItem to Integer.
                Module1.yardline = TeamSelect.PATBOX.SelectedItem
            End If

            ' Runs after yardline has its new spot.
            Yardlinetoballon()
            ' Blanked only after the game log line above has read Distancesb.Text.
            downsb.Text = ""
            Distancesb.Text = ""

            ' xxy is the row index into the stat grids, and boolz ends each scan. Both are reset
            ' between scans because every scan is followed by a re-sort.
            Dim xxy As Integer 'Ball carrier stats
            xxy = 0
            Dim boolz As Boolean = False

            'These updates stats of the carrier and the receiver.  "hQBData" is required.  The rest are not required.

            If vposssb.Visible = True Then
                ' The loop has no count limit. It stops only through boolz, which is set either by
                ' a match or by filling an empty row.
                While boolz = False
                    ' Each scan walks the rows from the top until the name matches or a row with
                    ' an empty name cell turns up; that row then becomes the player's new row. A
                    ' name cell that still holds Nothing compares equal to "" here, so an
                    ' untouched row counts as empty. The grid must have such a row below the last
                    ' used one, or the index runs past the rows and throws
                    ' ArgumentOutOfRangeException.
                    If Module1.passer = vQBData(0, xxy).Value Then
                        ' CInt needs the existing cells of a matched row to hold numbers; blank or
                        ' non-numeric text throws InvalidCastException.
                        vQBData(1, xxy).Value = CInt(vQBData(1, xxy).Value) + 1
                        ' Columns 1 and 2 both rise by one on a completion. Column 2 is the att
                        ' column and also the sort key used below, so each completion can move the
                        ' passer up the grid.
                        vQBData(2, xxy).Value = CInt(vQBData(2, xxy).Value) + 1
                        ' Only this cell's fore colour is set. Nothing in this method restores the
                        ' colour of any other row.
                        vQBData(2, xxy).Style.ForeColor = Color.White
                        ' Adds the goal-line distance set earlier, so the passer's yardage agrees
                        ' with the summary line. Example: a v ball on the 72 adds 28.
                        vQBData(3, xxy).Value = CInt(vQBData(3, xxy).Value) + Module1.receiveryards
                        ' Only the scoring path adds to column 4; the stopped-catch path further
                        ' down leaves it alone.
                        vQBData(4, xxy).Value = CInt(vQBData(4, xxy).Value) + 1 'TD
                        boolz = True
                    ElseIf vQBData(0, xxy).Value = "" Then
                        ' A new row is filled in full, with column 5 set to 0, so that later CInt
                        ' reads of it do not meet an empty cell.
                        vQBData(0, xxy).Value = Module1.passer
                        ' A new row starts at 1 in columns 1 and 2 and takes receiveryards as its
                        ' yardage, the same figures a matched row would gain.
                        vQBData(1, xxy).Value = 1
                        vQBData(2, xxy).Value = 1 'att
                        vQBData(2, xxy).Style.ForeColor = Color.White
                        vQBData(3, xxy).Value = Module1.receiveryards
                        vQBData(4, xxy).Value = 1 'TD
                        vQBData(5, xxy).Value = 0
                        boolz = True
                    Else : xxy = xxy + 1
                    End If
                End While

                ' Repainted with the new values before the sort reorders the rows by column 2.
                vQBData.Refresh()
                ' Sorting reorders the rows, so xxy no longer points at this passer afterwards;
                ' that is why it goes back to 0 before the next scan. The sort key is column 2,
                ' marked att, in descending order.
                vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)

                xxy = 0
                boolz = False

                While boolz = False ' checks for and updates the reciver in receiving stats
                    ' Same scan as for the passer. The receiver grid keys on receivername and
                    ' sorts on column 1, receptions.
                    If Module1.receivername = vWRdata(0, xxy).Value Then
                        ' The matched receiver gains one reception and the goal-line yardage.
                        ' Column 3 takes the touchdown on the line after.
                        vWRdata(1, xxy).Value = CInt(vWRdata(1, xxy).Value) + 1 'receptions
                        vWRdata(1, xxy).Style.ForeColor = Color.White
                        vWRdata(2, xxy).Value = CInt(vWRdata(2, xxy).Value) + Module1.receiveryards
                        vWRdata(3, xxy).Value = CInt(vWRdata(3, xxy).Value) + 1 'TD
                        boolz = True
                    ElseIf vWRdata(0, xxy).Value = "" Then
                        ' A new receiver row gets 1 reception, the goal-line yardage and 1
                        ' touchdown, matching what a matched row gains.
                        vWRdata(0, xxy).Value = Module1.receivername
                        vWRdata(1, xxy).Value = 1
                        vWRdata(1, xxy).Style.ForeColor = Color.White
                        vWRdata(2, xxy).Value = Module1.receiveryards
                        vWRdata(3, xxy).Value = 1 'TD
                        ' Column 4 gets 0 for a new row, so every cell of the row holds a number.
                        vWRdata(4, xxy).Value = 0
                        boolz = True
                    Else : xxy = xxy + 1
                    End If
                End While

                vWRdata.Refresh()
                ' Puts the receiver with the most receptions first, so the row just updated may
                ' move.
                vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)

                ' Not read again on the scoring path. This leaves the pair in the same state as
                ' after the passer scan.
                xxy = 0
                boolz = False
            Else

                ' Mirror of the v side scans, over hQBdata and hWRData, with the same empty-row
                ' precondition.
                While boolz = False 'highlights the player and uodates stats
                    ' Same passer update as for the v side, on hQBdata: completion, att, yardage
                    ' and touchdown.
                    If Module1.passer = hQBdata(0, xxy).Value Then
                        hQBdata(1, xxy).Value = CInt(hQBdata(1, xxy).Value) + 1
                        hQBdata(2, xxy).Value = CInt(hQBdata(2, xxy).Value) + 1
                        hQBdata(2, xxy).Style.ForeColor = Color.White
                        hQBdata(3, xxy).Value = CInt(hQBdata(3, xxy).Value) + Module1.receiveryards
                        hQBdata(4, xxy).Value = CInt(hQBdata(4, xxy).Value) + 1
                        boolz = True
                    ElseIf hQBdata(0, xxy).Value = "" Then
                        hQBdata(0, xxy).Value = Module1.passer
                        hQBdata(1, xxy).Value = 1
                        hQBdata(2, xxy).Value = 1
                        hQBdata(2, xxy).Style.ForeColor = Color.White
                        hQBdata(3, xxy).Value = Module1.receiveryards
                        hQBdata(4, xxy).Value = 1
                        hQBdata(5, xxy).Value = 0
                        boolz = True
                    Else : xxy = xxy + 1
                    End If
                End While

                hQBdata.Refresh()
                hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)

                xxy = 0
                boolz = False

                While boolz = False 'checks for and updates receiver stats
                    ' Same receiver update as for the v side, on hWRData.
                    If Module1.receivername = hWRData(0, xxy).Value Then
                        hWRData(1, xxy).Value = CInt(hWRData(1, xxy).Value) + 1 'receptions
                        hWRData(1, xxy).Style.ForeColor = Color.White
                        hWRData(2, xxy).Value = CInt(hWRData(2, xxy).Value) + Module1.receiveryards
                        hWRData(3, xxy).Value = CInt(hWRData(3, xxy).Value) + 1
                        boolz = True
                    ElseIf hWRData(0, xxy).Value = "" Then
                        hWRData(0, xxy).Value = Module1.receivername
                        hWRData(1, xxy).Value = 1
                        hWRData(1, xxy).Style.ForeColor = Color.White
                        hWRData(2, xxy).Value = Module1.receiveryards
                        hWRData(3, xxy).Value = 1
                        hWRData(4, xxy).Value = 0
                        boolz = True
                    Else : xxy = xxy + 1
                    End If
                End While

                hWRData.Refresh()
                hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)

                xxy = 0
                boolz = False
            End If

            ' Clock runs after the score, the summary and both stat lines are recorded.
            Clock()
            ' Set only after Clock has run, and only on the scoring path; neither of the other
            ' paths writes it.
            Module1.postTD = True

            'A public variable, postTD, is set to true here to make the placekicker wait.
        Else
            'This isn't a touchdown

            If vposssb.Visible = True Then
                ' truecaughtat is the spot of the catch on the 0 to 100 scale. Example: a v ball
                ' on the 30 with caughtat 15 gives 45; an h ball on the 30 with caughtat 15 gives
                ' 15.
                Module1.truecaughtat = Module1.yardline + Module1.caughtat
            Else
                Module1.truecaughtat = Module1.yardline - Module1.caughtat
            End If

            ' Only catches from 40 to 49 and from 51 to 60 name a side. The lower range takes the
            ' index 465 field of vraw and the upper range that of hraw, each followed by a space.
            ' A catch on exactly 50, or outside 40 to 60, gets no name. The choice rests on field
            ' position alone, not on who has the ball.
            If Module1.truecaughtat > 39 And Module1.truecaughtat < 50 Then
                ' The trailing space lets the name sit straight before the number. Example: a spot
                ' of 45 gets the vraw name and prints 45. A spot of 55 gets the hraw name and,
                ' after the fold below, also prints 45, so the two are told apart only by the
                ' name.
                Module1.specificity = Module1.vraw(465) + " "
            ElseIf Module1.truecaughtat > 50 And Module1.truecaughtat < 61 Then
                Module1.specificity = Module1.hraw(465) + " "
            Else : Module1.specificity = ""
            End If

            ' Folds the upper half onto the yard markers, so a spot of 57 is called the 43, with
            ' the hraw name from above; 50 stays 50. From here on truecaughtat is a marker for the
            ' narration, not a 0 to 100 spot.
            If Module1.truecaughtat > 50 Then
                ' Example: a spot of 61 falls outside both name ranges, so it is folded to 39 and
                ' printed with no side name.
                Module1.truecaughtat = 100 - Module1.truecaughtat
            End If

            Dim caughtarea As Integer
            ' The roll is 1 to 8, and only 1 to 5 add a phrase, so about three catches in eight
            ' carry no location wording.
            caughtarea = Module1.Dice.Next(1, 9) 'picks a description of where the catch is made

            Dim genericloc As String
            ' Starts empty, so the middle band of remainingyards and rolls of 6 to 8 add nothing
            ' to the wording.
            genericloc = ""
            ' A remainingyards of 5 to 10 never gets a phrase. The long band speaks of open space,
            ' and the short band of a nearby defender.
            If Module1.remainingyards > 10 Then
                ' The band uses remainingyards as first computed. The goal-line clamp further down
                ' runs later, so a run that will be cut short is still described by its full
                ' length here.
                Select Case caughtarea
                    Case 1
                        genericloc = " with room to run"
                    Case 2
                        genericloc = " with some space"
                    Case 3
                        genericloc = ", wide open"
                    Case 4
                        genericloc = " in traffic"
                    Case 5
                        genericloc = ", while tightly defended"
                    Case Else
                        genericloc = ""
                End Select
            ElseIf Module1.remainingyards < 5 Then
                ' A remainingyards of 0 or below, as when the catch point equals the total gain,
                ' also lands in this short band.
                Select Case caughtarea
                    Case 1
                        genericloc = " in traffic"
                    Case 2
                        genericloc = ", while tightly defended"
                    Case 3
                        ' This text names intid as it stands now. The redraw further down happens
                        ' later, so the narration names the defender from before it.
                        genericloc = " with " + Module1.intid + " right on him"
                    Case 4
                        ' If intid is empty, this phrase reads " right in front of " with nothing
                        ' after it.
                        genericloc = " right in front of " + Module1.intid
                    Case 5
                        genericloc = " right in front of a defender"
                    Case Else
                        genericloc = ""
                End Select
            End If

            ' When the catch point and the total gain differ, the receiver still has yards to run.
            ' That path narrates the catch with an open "..." ending and sets Timer3. It also
            ' clamps remainingyards, may redraw intid and sets the RECTier flags. It moves neither
            ' the ball nor any stat grid. When they are equal, the play ends at the catch: the
            ' ball moves and the stats are credited further down.
            If Module1.caughtat <> Module1.receiveryards Then

                'The receiver gains yards after the catch
                If Passtype.SelectedIndex = 0 Then
                    ' Every catch of pass types 0 to 5 with yards still to run plays this plain
                    ' catch sound. Crowd reactions on this path come only from pass types 6 to 9
                    ' outside the zone.
                    soundcatch()
                    Select Case selectone
                        Case 1
                            ' specificity, the marker and genericloc are joined with no separators
                            ' of their own. specificity ends in a space when it is set, and every
                            ' genericloc phrase begins with a space or a comma.
                            pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 2
                            pbp.Text = "Caught on the near sideline at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 3
                            pbp.Text = "Caught on the far sideline at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 4
                            pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case Else
                            ' Unlike the four numbered lines, this one names the receiver and ends
                            ' with "!" rather than "...".
                            pbp.Text = "and it's caught by " + Module1.receivername + " anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                    End Select

                ElseIf Passtype.SelectedIndex = 1 Then
                    soundcatch()
                    Select Case selectone
                        Case 1
                            pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 2
                            pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 3
                            pbp.Text = "Caught -- " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 4
                            pbp.Text = "He makes the grab at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case Else
                            pbp.Text = "and " + Module1.receivername + " hauls it in anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                    End Select
                ElseIf Passtype.SelectedIndex = 2 Then
                    ' Pass type 2 has wording only on this run-after-catch path. The touchdown,
                    ' tackle and out-of-bounds chains have no branch for it.
                    soundcatch()
                    Select Case selectone
                        Case 1
                            ' Pass type 2 wording names no spot and no location phrase. The roll
                            ' of 4 and the batted value 7 both reach Case Else here.
                            pbp.Text = "Catch made in the backfield..."
                        Case 2
                            pbp.Text = "He makes the catch behind the line..."
                        Case 3
                            pbp.Text = "Caught behind the line..."
                        Case Else
                            pbp.Text = "Caught in the backfield..."
                    End Select
                ElseIf Passtype.SelectedIndex = 3 Then
                    soundcatch()
                    Select Case selectone
                        Case 1
                            pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 2
                            pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 3
                            pbp.Text = "Caught far side at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 4
                            pbp.Text = "Caught near side at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case Else
                            pbp.Text = "and it's caught by " + Module1.receivername + " anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                    End Select
                ElseIf Passtype.SelectedIndex = 4 Then
                    soundcatch()
                    Select Case selectone
                        Case 1
                            pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 2
                            pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 3
                            pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 4
                            pbp.Text = "It's caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case Else
                            pbp.Text = "and " + Module1.receivername + " makes the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                    End Select
                ElseIf Passtype.SelectedIndex = 5 Then
                    soundcatch()
                    Select Case selectone
                        Case 1
                            pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 2
                            pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 3
                            pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case 4
                            pbp.Text = "It's caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                        Case Else
                            pbp.Text = "and " + Module1.receivername + " brings down the tipped ball at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                    End Select
                ElseIf Passtype.SelectedIndex = 6 Then
                    ' Inside the zone these pass types use the plain soundcatch and "..." endings.
                    ' Outside it they take a crowd sound and "!" endings.
                    If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                        soundcatch()
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 3
                                pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 4
                                pbp.Text = "Caught just inbounds at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " makes the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                        End Select
                    Else
                        ' Outside the 15-yard zone these pass types draw a crowd reaction with the
                        ' catch; inside it they use the plain catch sound.
                        If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                            soundcatchcheer()
                        Else : soundcatchboo()
                        End If
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 3
                                pbp.Text = "Caught on the sideline at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 4
                                pbp.Text = "He catches it at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " makes the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                        End Select
                    End If
                ElseIf Passtype.SelectedIndex = 7 Then
                    If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                        soundcatch()
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 3
                                pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 4
                                pbp.Text = "catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " grabs the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                        End Select
                    Else
                        If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                            soundcatchcheer()
                        Else : soundcatchboo()
                        End If

                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 3
                                pbp.Text = "Nice catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 4
                                pbp.Text = "He catches it at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " STILL makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                        End Select
                    End If
                ElseIf Passtype.SelectedIndex = 8 Then
                    If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                        soundcatch()
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 3
                                pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 4
                                pbp.Text = "Catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " elevates to makes the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                        End Select
                    Else
                        If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                            soundcatchcheer()
                        Else : soundcatchboo()
                        End If
                        Select Case selectone
                            Case 1
                                pbp.Text = "He brings it in at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 2
                                pbp.Text = "Caught downfield at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 3
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case 4
                                pbp.Text = "He makes the catch downfield at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " MAKES the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                        End Select
                    End If
                ElseIf Passtype.SelectedIndex = 9 Then
                    If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                        soundcatch()
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 3
                                pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case 4
                                pbp.Text = "catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "..."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " hauls in the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + genericloc + "!"
                        End Select
                    Else
                        If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                            soundcatchcheer()
                        Else : soundcatchboo()
                        End If
                        Select Case selectone
                            Case 1
                                ' Pass type 9 outside the zone leaves out genericloc, so its lines
                                ' end at the marker whatever location phrase was drawn.
                                pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "!"
                            Case 2
                                pbp.Text = "SOMEONE CAUGHT IT!!! " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "!"
                            Case 3
                                pbp.Text = "CAUGHT! " + Module1.receivername + " makes the grab at the " + Module1.specificity + Module1.truecaughtat.ToString + "!"
                            Case 4
                                pbp.Text = "CAUGHT! " + Module1.receivername + " catches the jump ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!"
                            Case Else
                                pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + " brings in the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!"
                        End Select
                    End If
                End If

                ' Repaints the open-ended line before the clamp, the defender redraw and the tier
                ' flags, none of which change pbp.
                pbp.Refresh()
                ' The run-after-catch path waits twice speeed, which is shorter than the scoring
                ' and stopped-catch waits.
                Timer3.Interval = Module1.speeed * 2

                ' The clamp stops the run after the catch at the goal line, so remainingyards can
                ' end exactly on it but never past it.
                If vposssb.Visible = True Then
                    ' Example: a v ball on the 60 with caughtat 25 and remainingyards 30 reaches
                    ' 115, so remainingyards becomes 100 - 60 - 25 = 15. The test uses >=, so an
                    ' exact fit is rewritten to the same value.
                    If Module1.yardline + Module1.caughtat + Module1.remainingyards >= 100 Then
                        Module1.remainingyards = 100 - Module1.yardline - Module1.caughtat
                    End If
                    ' Gains over 20 yards redraw intid, unless it is already one of them or none
                    ' is available, from the six hraw names at indices 268 to 313 in steps of 9.
                    ' Each is kept out while its matching flag, hDB1injured to hDB6injured, is True.
                    If Module1.receiveryards > 20 And Module1.hDBactive > 0 And (Module1.intid <> Module1.hraw(268) And Module1.intid <> Module1.hraw(277) And Module1.intid <> Module1.hraw(286) And Module1.intid <> Module1.hraw(295) And Module1.intid <> Module1.hraw(304) And Module1.intid <> Module1.hraw(313)) Then

                        ' The test above uses receiveryards, the full gain, not remainingyards.
                        ' Example: receiveryards 24 with caughtat 10 qualifies, although only 14
                        ' yards remain.
                        Module1.intid = ""
                        ' intid is cleared first so the loop runs at least once. The loop ends
                        ' only when it draws a slot whose flag is False and whose name is not
                        ' empty. At least one of the six must meet both conditions, or the loop
                        ' never returns.
                        While Module1.intid = ""
                            ' Next(1, 7) returns 1 to 6, one case per slot, so each eligible name
                            ' has the same chance on every roll.
                            Select Case Module1.Dice.Next(1, 7)
                                Case 1
                                    If Module1.hDB1injured = False Then
                                        ' A healthy slot whose name is empty leaves intid empty,
                                        ' and the loop simply rolls again.
                                        Module1.intid = Module1.hraw(268)
                                    End If
                                Case 2
                                    If Module1.hDB2injured = False Then
                                        Module1.intid = Module1.hraw(277)
                                    End If
                                Case 3
                                    If Module1.hDB3injured = False Then
                                        Module1.intid = Module1.hraw(286)
                                    End If
                                Case 4
                                    If Module1.hDB4injured = False Then
                                        Module1.intid = Module1.hraw(295)
                                    End If
                                Case 5
                                    If Module1.hDB5injured = False Then
                                        Module1.intid = Module1.hraw(304)
                                    End If
                                Case 6
                                    If Module1.hDB6injured = False Then
                                        Module1.intid = Module1.hraw(313)
                                    End If
                            End Select
                        End While

                    ElseIf Module1.receiveryards > 5 And Module1.hDBactive + Module1.hLBactive > 0 And (Module1.intid = Module1.hraw(364) Or Module1.intid = Module1.hraw(371) Or Module1.intid = Module1.hraw(378) Or Module1.intid = Module1.hraw(385) Or Module1.intid = Module1.hraw(392) Or Module1.intid = Module1.hraw(399)) Then

                        ' Reached only when the test above fails. It needs a gain over 5 yards and
                        ' an intid equal to one of the hraw slots 364 to 399 in steps of 7. The
                        ' draw then widens to twelve names: the six above plus the slots 322 to
                        ' 357 in steps of 7, guarded by hLB1injured to hLB6injured.
                        Module1.intid = ""
                        ' Example: receiveryards 12 with intid equal to hraw(371) fails the
                        ' six-name test, because 12 is not over 20. It passes this one, so the
                        ' redraw widens to twelve names, provided hDBactive plus hLBactive is
                        ' above 0.
                        While Module1.intid = ""
                            ' Random.Next(1, 13) gives 1 to 12, one case each, so every eligible
                            ' name is equally likely. Drawing an excluded slot just rolls again,
                            ' and the same precondition as the six-name loop applies.
                            Select Case Module1.Dice.Next(1, 13)
                                Case 1
                                    If Module1.hDB1injured = False Then
                                        Module1.intid = Module1.hraw(268)
                                    End If
                                Case 2
                                    If Module1.hDB2injured = False Then
                                        Module1.intid = Module1.hraw(277)
                                    End If
                                Case 3
                                    If Module1.hDB3injured = False Then
                                        Module1.intid = Module1.hraw(286)
                                    End If
                                Case 4
                                    If Module1.hDB4injured = False Then
                                        Module1.intid = Module1.hraw(295)
                                    End If
                                Case 5
                                    If Module1.hDB5injured = False Then
                                        Module1.intid = Module1.hraw(304)
                                    End If
                                Case 6
                                    If Module1.hDB6injured = False Then
                                        Module1.intid = Module1.hraw(313)
                                    End If
                                Case 7
                                    If Module1.hLB1injured = False Then
                                        Module1.intid = Module1.hraw(322)
                                    End If
                                Case 8
                                    If Module1.hLB2injured = False Then
                                        Module1.intid = Module1.hraw(329)
                                    End If
                                Case 9
                                    If Module1.hLB3injured = False Then
                                        Module1.intid = Module1.hraw(336)
                                    End If
                                Case 10
                                    If Module1.hLB4injured = False Then
                                        Module1.intid = Module1.hraw(343)
                                    End If
                                Case 11
                                    If Module1.hLB5injured = False Then
                                        Module1.intid = Module1.hraw(350)
                                    End If
                                Case 12
                                    If Module1.hLB6injured = False Then
                                        Module1.intid = Module1.hraw(357)
                                    End If
                            End Select
                        End While
                    End If

                Else 'hposssb.Visible = True
                    ' Example: an h ball on the 40 with caughtat 10 and remainingyards 35 reaches
                    ' -5, so remainingyards becomes 40 - 10 = 30, which ends on 0.
                    If Module1.yardline - Module1.caughtat - Module1.remainingyards <= 0 Then
                        Module1.remainingyards = Module1.yardline - Module1.caughtat
                    End If
                    ' Mirror of the draw above. It uses vraw and the v injury flags because here
                    ' the h side has the ball.
                    If Module1.receiveryards > 20 And Module1.vDBactive > 0 And (Module1.intid <> Module1.vraw(268) And Module1.intid <> Module1.vraw(277) And Module1.intid <> Module1.vraw(286) And Module1.intid <> Module1.vraw(295) And Module1.intid <> Module1.vraw(304) And Module1.intid <> Module1.vraw(313)) Then

                        Module1.intid = ""
                        While Module1.intid = ""
                            Select Case Module1.Dice.Next(1, 7)
                                Case 1
                                    If Module1.vDB1injured = False Then
                                        Module1.intid = Module1.vraw(268)
                                    End If
                                Case 2
                                    If Module1.vDB2injured = False Then
                                        Module1.intid = Module1.vraw(277)
                                    End If
                                Case 3
                                    If Module1.vDB3injured = False Then
                                        Module1.intid = Module1.vraw(286)
                                    End If
                                Case 4
                                    If Module1.vDB4injured = False Then
                                        Module1.intid = Module1.vraw(295)
                                    End If
                                Case 5
                                    If Module1.vDB5injured = False Then
                                        Module1.intid = Module1.vraw(304)
                                    End If
                                Case 6
                                    If Module1.vDB6injured = False Then
                                        Module1.intid = Module1.vraw(313)
                                    End If
                            End Select
                        End While

                    ElseIf Module1.receiveryards > 5 And Module1.vDBactive + Module1.vLBactive > 0 And (Module1.intid = Module1.vraw(364) Or Module1.intid = Module1.vraw(371) Or Module1.intid = Module1.vraw(378) Or Module1.intid = Module1.vraw(385) Or Module1.intid = Module1.vraw(392) Or Module1.intid = Module1.vraw(399)) Then

                        ' Same twelve-name widening as for the v side, over the vraw slots and the
                        ' vDB and vLB flags.
                        Module1.intid = ""
                        While Module1.intid = ""
                            Select Case Module1.Dice.Next(1, 13)
                                Case 1
                                    If Module1.vDB1injured = False Then
                                        Module1.intid = Module1.vraw(268)
                                    End If
                                Case 2
                                    If Module1.vDB2injured = False Then
                                        Module1.intid = Module1.vraw(277)
                                    End If
                                Case 3
                                    If Module1.vDB3injured = False Then
                                        Module1.intid = Module1.vraw(286)
                                    End If
                                Case 4
                                    If Module1.vDB4injured = False Then
                                        Module1.intid = Module1.vraw(295)
                                    End If
                                Case 5
                                    If Module1.vDB5injured = False Then
                                        Module1.intid = Module1.vraw(304)
                                    End If
                                Case 6
                                    If Module1.vDB6injured = False Then
                                        Module1.intid = Module1.vraw(313)
                                    End If
                                Case 7
                                    If Module1.vLB1injured = False Then
                                        Module1.intid = Module1.vraw(322)
                                    End If
                                Case 8
                                    If Module1.vLB2injured = False Then
                                        Module1.intid = Module1.vraw(329)
                                    End If
                                Case 9
                                    If Module1.vLB3injured = False Then
                                        Module1.intid = Module1.vraw(336)
                                    End If
                                Case 10
                                    If Module1.vLB4injured = False Then
                                        Module1.intid = Module1.vraw(343)
                                    End If
                                Case 11
                                    If Module1.vLB5injured = False Then
                                        Module1.intid = Module1.vraw(350)
                                    End If
                                Case 12
                                    If Module1.vLB6injured = False Then
                                        Module1.intid = Module1.vraw(357)
                                    End If
                            End Select
                        End While
                    End If
                End If

                ' These flags are only ever set to True here; none of them is cleared in this
                ' method. Example: 30 yards remaining sets RECTier1 and RECTier2, while 8 yards
                ' remaining sets only RECTier0.
                Select Case Module1.remainingyards
                    ' The ranges read remainingyards after the goal-line clamp, so a run cut off
                    ' at the goal line is sorted by its shortened distance. Example: 30 yards
                    ' clamped to 15 raises only RECTier1.
                    Case 1 To 10
                        ' RECTier0 is raised only for runs of 1 to 10 yards. Longer runs raise
                        ' RECTier1 and up but never RECTier0.
                        Module1.RECTier0 = True
                    Case 11 To 25
                        Module1.RECTier1 = True
                    Case 26 To 66
                        Module1.RECTier1 = True
                        Module1.RECTier2 = True
                    ' Covers both more than 66 yards and zero or less, so a remainingyards of 0 or
                    ' below also raises all three tiers.
                    Case Else
                        Module1.RECTier1 = True
                        Module1.RECTier2 = True
                        Module1.RECTier3 = True
                End Select

            Else
                'The receiver is stopped at the catch, either tackled or out of bounds
                'We first put the result of the play into the GameSummary, then update player stats, and adjust for who is on BO and has the ball
                'This is done to avoid the implication that the AI makes up facts after the fact.  It doesn't, the play is called, the result is determined, and then it removes the info
                'from the play call.  It is unnecessary, and in some cases impossible, to add in an OB play if it is not known before the play is called.

                Dim s As String = ""

                ' The plural is dropped only for exactly 1. So 1 gives "1 yard", 0 gives "0 yards"
                ' and -2 gives "-2 yards".
                If Module1.caughtat <> 1 Then
                    s = "s"
                Else
                    s = ""
                End If

                ' A zero means the receiver is brought down at the catch; any other value sends
                ' the play to the out-of-bounds wordings.
                If Module1.obreceiver = 0 Then

                    ' Called before the narration below, which reads Module1.tackleris.
                    awardPassTackle()

                    ' A roll of 1 to 4, used only by the slip wordings under selectone 3.
                    Module1.weatherreceiver = Module1.Dice.Next(1, 5)

                    ' SelectedIndex 2 has no branch in this chain or in the out-of-bounds chain.
                    ' Such a catch gets no sound and no new wording, though the summary line and
                    ' stats below are still written.
                    If Passtype.SelectedIndex = 0 Then
                        ' Every branch of the tackle chain plays its sound before setting the
                        ' text.
                        soundcatchtacklewhistle()
                        Select Case selectone
                            Case 1
                                ' tackleris is joined with no space after it ("hit " + tackleris +
                                ' "immediately"), so it must be empty or end with a space, or the
                                ' words run together. Every tackle wording below follows the same
                                ' rule.
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "--he's hit " + Module1.tackleris + "immediately for a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "--he's tackled " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " on the catch."
                            Case 3
                                ' The slip wording needs selectone 3, weatherreceiver 3 and
                                ' weathernumber outside -5 to 5. In that weather it shows on about
                                ' one case-3 catch in four.
                                If Module1.weatherreceiver = 3 And (Module1.weathernumber > 5 Or Module1.weathernumber < -5) Then
                                    ' weatherreceiver is rolled on every tackle play, but only
                                    ' this selectone 3 test reads it. Example: a weathernumber of
                                    ' 6 or -6 qualifies, while 5 or -5 does not.
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He slips, and is wrapped up " + Module1.tackleris + "right there. A gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Else : pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's wrapped up " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " on the catch."
                                End If
                            Case 4
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + ", and is tackled " + Module1.tackleris + "immediately. " + Module1.caughtat.ToString + " yard" + s + " on the catch."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " still comes down with it at the " + Module1.specificity + Module1.truecaughtat.ToString + ", but he's tackled " + Module1.tackleris + "immediately. A gain of " + Module1.caughtat.ToString + " yard" + s + " on the play."
                        End Select
                    ElseIf Passtype.SelectedIndex = 1 Then
                        soundcatchtacklewhistle()
                        Select Case selectone
                            Case 1
                                ' This and several later tackle lines name no tackler, even though
                                ' awardPassTackle has already run. In those lines tackleris is
                                ' simply not printed.
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's wrapped up. A gain of " + Module1.caughtat.ToString + " yard" + s + "."
                            Case 2
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + " and is dropped " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " gained on the catch."
                            Case 3
                                If Module1.weatherreceiver = 3 And (Module1.weathernumber > 5 Or Module1.weathernumber < -5) Then
                                    pbp.Text = "Caught -- " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... he slips, and is tackled " + Module1.tackleris + "right there. A sloppy gain of " + Module1.caughtat.ToString + " yard" + s + " on the play."
                                Else : pbp.Text = "Caught -- " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... he's down right there. " + Module1.caughtat.ToString + " yard" + s + " gained on the catch."
                                End If
                            Case 4
                                pbp.Text = "He makes the grab at the " + Module1.specificity + Module1.truecaughtat.ToString + ", where he's hit " + Module1.tackleris + "immediately. Mark it as a gain of " + Module1.caughtat.ToString + " yard" + s + " on the play."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " STILL makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + ", but he's tackled " + Module1.tackleris + "right there. A gain of " + Module1.caughtat.ToString + " yard" + s + " on the snag."
                        End Select
                    ElseIf Passtype.SelectedIndex = 3 Then
                        soundcatchtacklewhistle()
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's immediately hit. It's a gain of " + Module1.caughtat.ToString + " yard" + s + " on the play."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... he's taken down " + Module1.tackleris + "right there. Mark it as a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                            Case 3
                                If Module1.weatherreceiver = 3 And (Module1.weathernumber > 5 Or Module1.weathernumber < -5) Then
                                    ' The slip line here names no tackler, while the ordinary
                                    ' case-3 line below does.
                                    pbp.Text = "Caught far side at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He slips and is tackled right there. They'll spot it as a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Else : pbp.Text = "Caught far side at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's tackled " + Module1.tackleris + "right there. They'll spot it as a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                End If

                            Case 4
                                pbp.Text = "Caught near side at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's tackled " + Module1.tackleris + "right there. Call it a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " CATCHES the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's tackled " + Module1.tackleris + "right on the spot. It's as a gain of " + Module1.caughtat.ToString + " yard" + s + " on the catch."
                        End Select
                    ElseIf Passtype.SelectedIndex = 4 Then
                        soundcatchtacklewhistle()
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's immediately hit. " + Module1.caughtat.ToString + " yard" + s + " gained on the grab."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... he's taken down " + Module1.tackleris + "right there. Mark it as a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                            Case 3
                                If Module1.weatherreceiver = 3 And (Module1.weathernumber > 5 Or Module1.weathernumber < -5) Then
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He slips and is tackled " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " on the catch."
                                Else : pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's tackled " + Module1.tackleris + "right there. It's a gain of " + Module1.caughtat.ToString + " yard" + s + " on the play."
                                End If
                            Case 4
                                pbp.Text = "It's caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... he's wrapped up " + Module1.tackleris + "right there for a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " STILL makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's hit hard and tackled " + Module1.tackleris + "right there for a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                        End Select
                    ElseIf Passtype.SelectedIndex = 5 Then
                        soundcatchtacklewhistle()
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's pulled down " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " on the catch."
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's immediately tackled. " + Module1.caughtat.ToString + " yard" + s + " on the pickup."
                            Case 3
                                If Module1.weatherreceiver = 3 And (Module1.weathernumber > 5 Or Module1.weathernumber < -5) Then
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He slips and is brought down " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " gained on the catch."
                                Else : pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's brought down " + Module1.tackleris + "right there. They'll spot it as a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                End If
                            Case 4
                                pbp.Text = "It's caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... " + Module1.receivername + " is tackled " + Module1.tackleris + "right there. A gain of " + Module1.caughtat.ToString + " yard" + s + " on the grab."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " STILL brings the ball in at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's tackled " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " on the nice recovery."
                        End Select

                    ElseIf Passtype.SelectedIndex = 6 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            soundcatchtacklewhistle()

                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's pulled down " + Module1.tackleris + "right there. A gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's immediately tackled. They'll spot it as a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Case 3
                                    ' This line writes "yard" with no s whatever the count, giving
                                    ' forms such as "A 12 yard pickup". Several later tackle lines
                                    ' use the same form.
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's brought down " + Module1.tackleris + "right there. A " + Module1.caughtat.ToString + " yard pickup."
                                Case 4
                                    pbp.Text = "Caught just inbounds at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's wrestled down " + Module1.tackleris + "right there. Good effort on the gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " MAKES the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's tackled " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " on the catch."
                            End Select
                        Else
                            ' Outside the zone a tackle at the catch also draws the crowd, by the
                            ' same rule as the other sounds.
                            If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                soundcatchtacklehwhistlecheer()
                            Else : soundcatchtacklewhistleboo()
                            End If

                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's hauled down " + Module1.tackleris + "right there! " + Module1.caughtat.ToString + " yard" + s + " on the great grab!"
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's pulled down " + Module1.tackleris + "right there! That's a gain of " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case 3
                                    ' No tackler is named in this line either; the wording says
                                    ' "They wrap him up".
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... They wrap him up right there! Mark it as a gain of " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case 4
                                    pbp.Text = "He catches it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's brought to the turf " + Module1.tackleris + "right there! A gain of " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " MAKES the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's tackled " + Module1.tackleris + "right there! " + Module1.caughtat.ToString + " yard" + s + " on the contested ball!"
                            End Select
                        End If
                    ElseIf Passtype.SelectedIndex = 7 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            soundcatchtacklewhistle()

                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's pulled down " + Module1.tackleris + "right there. A gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's immediately tackled. " + Module1.caughtat.ToString + " yard" + s + " gained on the catch."
                                Case 3
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's brought down " + Module1.tackleris + "right there. Call it a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Case 4
                                    pbp.Text = "Catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's tackled " + Module1.tackleris + "right there. A " + Module1.caughtat.ToString + " yard pickup."
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " STILL comes down with it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's tackled " + Module1.tackleris + "right there. A tough " + Module1.caughtat.ToString + " yard pickup!"
                            End Select

                        Else
                            If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                soundcatchtacklehwhistlecheer()
                            Else : soundcatchtacklewhistleboo()
                            End If

                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... They bring him down right there! " + Module1.caughtat.ToString + " yard" + s + " on the great grab!"
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's brought down " + Module1.tackleris + "right there! A gain of " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case 3
                                    pbp.Text = "Nice catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's pulled down " + Module1.tackleris + "right there! " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case 4
                                    pbp.Text = "He catches it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... They tackle him right there! Looks like a gain of " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " STILL comes down with it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's tackled " + Module1.tackleris + "right there! " + Module1.caughtat.ToString + " yard" + s + " on the great hands play!"
                            End Select
                        End If
                    ElseIf Passtype.SelectedIndex = 8 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            soundcatchtacklewhistle()

                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's pulled down " + Module1.tackleris + "right there. A gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's immediately tackled. Mark it as a gain of " + Module1.caughtat.ToString + " yard" + s + "."
                                Case 3
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's brought down " + Module1.tackleris + "right there. " + Module1.caughtat.ToString + " yard" + s + " gained on the catch."
                                Case 4
                                    pbp.Text = "Catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's tackled " + Module1.tackleris + "right there. A " + Module1.caughtat.ToString + " yard pickup."
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " STILL comes down with it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's tackled " + Module1.tackleris + "right there. It's a " + Module1.caughtat.ToString + " yard grab."
                            End Select

                        Else
                            If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                soundcatchtacklehwhistlecheer()
                            Else : soundcatchtacklewhistleboo()
                            End If
                            Select Case selectone
                                Case 1
                                    pbp.Text = "He brings it in at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Down right there! A " + Module1.caughtat.ToString + " yard pickup!"
                                Case 2
                                    pbp.Text = "Caught downfield at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Down right there! A gain of " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case 3
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... They bring him down right there! It's a gain of " + Module1.caughtat.ToString + " yard" + s + "!"
                                Case 4
                                    pbp.Text = "He makes the catch downfield at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Down right there! " + Module1.caughtat.ToString + " yard" + s + " on the great grab!"
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " HAULS IN the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's brought down right there! Mark it as a " + Module1.caughtat.ToString + " yard pickup!"
                            End Select
                        End If


                    ElseIf Passtype.SelectedIndex = 9 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            soundcatchtacklewhistle()

                            Select Case selectone
                                Case 1
                                    ' Neither pass type 9 tackle block prints the gain, so it
                                    ' appears only in the summary line.
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's pulled down " + Module1.tackleris + "right there."
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's immediately tackled."
                                Case 3
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's brought down " + Module1.tackleris + "right there."
                                Case 4
                                    pbp.Text = "Catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's tackled " + Module1.tackleris + "right there."
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " STILL comes down with it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He's tackled " + Module1.tackleris + "right there."
                            End Select

                        Else
                            If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                soundcatchtacklehwhistlecheer()
                            Else : soundcatchtacklewhistleboo()
                            End If
                            Select Case selectone
                                Case 1
                                    ' Cases 1, 2 and Else name no tackler; cases 3 and 4 do.
                                    pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's down right there!"
                                Case 2
                                    pbp.Text = "SOMEONE CAUGHT IT!!! " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's down there!"
                                Case 3
                                    pbp.Text = "CAUGHT! " + Module1.receivername + " makes the grab at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's dropped to the turf " + Module1.tackleris + "right there!"
                                Case 4
                                    pbp.Text = "CAUGHT! " + Module1.receivername + " catches the jump ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's dropped " + Module1.tackleris + "right there!"
                                Case Else
                                    pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + " brings in the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's down right there!"
                            End Select
                        End If

                    End If

                    ' Logged with caughtat, which equals receiveryards on this path. The
                    ' out-of-bounds line further down adds " (ob)".
                    Gamesummary.AppendText(Environment.NewLine & Module1.Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & Module1.priorside & " " & Module1.prioryardline & " " & Module1.passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & Module1.receivername & " for " & Module1.caughtat & " (vs " & Module1.Dchoice & ")")
                    ' Each stopped play writes exactly one Gamesummary line, either this one or
                    ' the out-of-bounds one. No Summary line is added on this path.
                    Gamesummary.Refresh()

                Else
                    'The receiver goes out of bounds
                    If Passtype.SelectedIndex = 0 Then
                        ' Pass type 0 plays one plain whistle before the wording, so its
                        ' knocked-out case 2 also gets the plain whistle rather than the tackle
                        ' whistle.
                        soundcatchwhistle()
                        Select Case selectone
                            Case 1
                                ' No out-of-bounds wording prints caughtat, so the gain appears
                                ' only in the summary line.
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "--he gets out of bounds."
                            Case 2
                                ' Only the "knocked out of bounds" wordings call awardPassTackle
                                ' and name tackleris. A receiver who steps out is credited to no
                                ' tackler.
                                awardPassTackle()
                                ' awardPassTackle runs just before this wording, so tackleris is
                                ' set when the line is built.
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "--he's knocked out of bounds " + Module1.tackleris + "right there."
                            Case 3
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                            Case 4
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + ", and goes out of bounds right there."
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " still comes down with it at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there."
                        End Select
                    ElseIf Passtype.SelectedIndex = 1 Then
                        ' From here on the sound is chosen inside each case, so it matches the
                        ' wording. A knock-out plays the tackle whistle, and a step-out plays the
                        ' plain whistle.
                        Select Case selectone
                            Case 1
                                awardPassTackle()
                                ' Unlike some other knocked-out lines, this one and the case below
                                ' do not print tackleris, though awardPassTackle has run.
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's knocked out of bounds."
                                soundcatchtacklewhistle()
                            Case 2
                                awardPassTackle()
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's knocked out of bounds."
                                soundcatchtacklewhistle()
                            Case 3
                                pbp.Text = "Caught -- " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                soundcatchwhistle()
                            Case 4
                                pbp.Text = "He makes the grab at the " + Module1.specificity + Module1.truecaughtat.ToString + ", where he steps out of bounds."
                                soundcatchwhistle()
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " still makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                soundcatchwhistle()
                        End Select
                    ElseIf Passtype.SelectedIndex = 3 Then
                        ' For pass type 3, case 2 is the knocked-out line; every other case is a
                        ' step-out with the plain whistle.
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he steps out of bounds."
                                soundcatchwhistle()
                            Case 2
                                awardPassTackle()
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's knocked out of bounds right there."
                                soundcatchtacklewhistle()
                            Case 3
                                pbp.Text = "Caught far side at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                soundcatchwhistle()
                            Case 4
                                pbp.Text = "Caught near side at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                soundcatchwhistle()
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " still makes the grab at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there."
                                soundcatchwhistle()
                        End Select
                    ElseIf Passtype.SelectedIndex = 4 Then
                        ' For pass type 4, case 2 is again the knocked-out line, and its wording
                        ' names no tackler.
                        Select Case selectone
                            Case 1
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he steps out of bounds."
                                soundcatchwhistle()
                            Case 2
                                awardPassTackle()
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's knocked out of bounds."
                                soundcatchtacklewhistle()
                            Case 3
                                pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                soundcatchwhistle()
                            Case 4
                                pbp.Text = "It's caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                soundcatchwhistle()
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " still catches the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there."
                                soundcatchwhistle()
                        End Select
                    ElseIf Passtype.SelectedIndex = 5 Then
                        ' For pass type 5, case 1 is the knocked-out line, and it prints
                        ' tackleris.
                        Select Case selectone
                            Case 1
                                awardPassTackle()
                                pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's knocked out of bounds " + Module1.tackleris + "right there."
                                soundcatchtacklewhistle()
                            Case 2
                                pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he steps out of bounds."
                                soundcatchwhistle()
                            Case 3
                                pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                soundcatchwhistle()
                            Case 4
                                pbp.Text = "It's caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "... " + Module1.receivername + " steps out of bounds right there."
                                soundcatchwhistle()
                            Case Else
                                pbp.Text = "and " + Module1.receivername + " still manages to make the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "!  He steps out of bounds right there."
                                soundcatchwhistle()
                        End Select
                    ElseIf Passtype.SelectedIndex = 6 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            ' Inside the zone each case plays its sound after the text, and only
                            ' the knocked-out case 2 uses the tackle whistle.
                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds."
                                    soundcatchwhistle()
                                Case 2
                                    awardPassTackle()
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's knocked out of bounds."
                                    soundcatchtacklewhistle()
                                Case 3
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                    soundcatchwhistle()
                                Case 4
                                    pbp.Text = "Caught just inbounds at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's out of bounds right there."
                                    soundcatchwhistle()
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " MAKES the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there."
                                    soundcatchwhistle()
                            End Select
                        Else
                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's out of bounds right there!"
                                    ' Outside the 15-yard zone each case picks its crowd sound
                                    ' with the usual rule, using the tackle variant when he is
                                    ' knocked out.
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case 2
                                    awardPassTackle()
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's knocked out of bounds " + Module1.tackleris + "right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchtacklehwhistlecheer()
                                    Else : soundcatchtacklewhistleboo()
                                    End If
                                Case 3
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He steps out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case 4
                                    pbp.Text = "He catches it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He steps out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " MAKES the catch anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                            End Select
                        End If
                    ElseIf Passtype.SelectedIndex = 7 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            ' Here case 1 is the knocked-out line, not case 2.
                            Select Case selectone
                                Case 1
                                    awardPassTackle()
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's knocked out of bounds " + Module1.tackleris + "right there."
                                    soundcatchtacklewhistle()
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he steps out of bounds."
                                    soundcatchwhistle()
                                Case 3
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                    soundcatchwhistle()
                                Case 4
                                    pbp.Text = "Catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                    soundcatchwhistle()
                                Case Else
                                    pbp.Text = "and " + Module1.receivername + " CATCHES the batted ball anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there."
                                    soundcatchwhistle()
                            End Select
                        Else
                            ' Outside the zone for pass type 7, case 2 is the knocked-out line and
                            ' plays the crowd tackle variant.
                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case 2
                                    awardPassTackle()
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's knocked out of bounds " + Module1.tackleris + "right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchtacklehwhistlecheer()
                                    Else : soundcatchtacklewhistleboo()
                                    End If
                                Case 3
                                    pbp.Text = "Nice catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He steps out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case 4
                                    pbp.Text = "He catches it at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He steps out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case Else
                                    pbp.Text = "and it's CAUGHT by " + Module1.receivername + " anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                            End Select
                        End If
                    ElseIf Passtype.SelectedIndex = 8 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            ' Case 2 is the knocked-out line. Its wording ends with "..." and
                            ' names no tackler.
                            Select Case selectone
                                Case 1
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's out of bounds right there."
                                    soundcatchwhistle()
                                Case 2
                                    awardPassTackle()
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he's knocked out of bounds..."
                                    soundcatchtacklewhistle()
                                Case 3
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                    soundcatchwhistle()
                                Case 4
                                    pbp.Text = "Catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                    soundcatchwhistle()
                                Case Else
                                    pbp.Text = "and it's CAUGHT by " + Module1.receivername + " anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there."
                                    soundcatchwhistle()
                            End Select
                        Else
                            ' Outside the zone for pass type 8, case 1 is the knocked-out line and
                            ' plays the crowd tackle variant.
                            Select Case selectone
                                Case 1
                                    awardPassTackle()
                                    pbp.Text = "He brings it in at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Knocked out of bounds " + Module1.tackleris + "right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchtacklehwhistlecheer()
                                    Else : soundcatchtacklewhistleboo()
                                    End If
                                Case 2
                                    pbp.Text = "Caught downfield at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He's out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case 3
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He gets out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case 4
                                    pbp.Text = "He makes the catch downfield at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... He steps out of bounds right there!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                                Case Else
                                    pbp.Text = "and it's CAUGHT by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there! What a play on the batted ball!"
                                    If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                        soundcatchcheerwhistle()
                                    Else : soundcatchboowhistle()
                                    End If
                            End Select
                        End If
                    ElseIf Passtype.SelectedIndex = 9 Then
                        If Module1.yardline <= 15 And hposssb.Visible = True Or Module1.yardline >= 85 And vposssb.Visible = True Then
                            ' For pass type 9 inside the zone, case 1 is the knocked-out line.
                            Select Case selectone
                                Case 1
                                    awardPassTackle()
                                    pbp.Text = "He makes the catch at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He's knocked out of bounds " + Module1.tackleris + "right there."
                                    soundcatchtacklewhistle()
                                Case 2
                                    pbp.Text = "Caught at the " + Module1.specificity + Module1.truecaughtat.ToString + " where he steps out of bounds."
                                    soundcatchwhistle()
                                Case 3
                                    pbp.Text = "Caught by " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                    soundcatchwhistle()
                                Case 4
                                    pbp.Text = "Catch made at the " + Module1.specificity + Module1.truecaughtat.ToString + "... He steps out of bounds right there."
                                    soundcatchwhistle()
                                Case Else
                                    pbp.Text = "and it's CAUGHT by " + Module1.receivername + " anyway at the " + Module1.specificity + Module1.truecaughtat.ToString + "! He's out of bounds right there."
                                    soundcatchwhistle()
                            End Select
                        Else
                            ' Pass type 9 outside the zone plays one sound before the wording,
                            ' because none of its cases names a tackler.
                            If vposssb.Visible = False Or Module1.neutralgamesite = 1 Then
                                soundcatchcheerwhistle()
                            Else : soundcatchboowhistle()
                            End If
                            ' None of these lines calls awardPassTackle or names tackleris, so a
                            ' pass type 9 step-out outside the zone credits no tackle.
                            Select Case selectone
                                Case 1
                                    pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Oh! He stepped out of bounds after making the catch!"
                                Case 2
                                    pbp.Text = "SOMEONE CAUGHT IT!!! " + Module1.receivername + " at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Oh! He stepped out of bounds after making the catch!"
                                Case 3
                                    pbp.Text = "CAUGHT! " + Module1.receivername + " makes the grab at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Oh! He went out of bounds after making the catch!"
                                Case 4
                                    pbp.Text = "CAUGHT! " + Module1.receivername + " catches the jump ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Oh! He went out of bounds after making the catch!"
                                Case Else
                                    pbp.Text = "IT'S CAUGHT!!! " + Module1.receivername + " caught the batted ball at the " + Module1.specificity + Module1.truecaughtat.ToString + "!... Oh! He stepped out of bounds after making the catch!"
                            End Select
                        End If
                    End If

                    ' Same layout as the tackle line, with " (ob)" added before the defence in
                    ' brackets.
                    Gamesummary.AppendText(Environment.NewLine & Module1.Down & " & " & Distancesb.Text & Module1.YLspace & "@ " & Module1.priorside & " " & Module1.prioryardline & " " & Module1.passer & " " & Passtype.SelectedItem.ToLower & " for" & " " & Module1.receivername & " for " & Module1.caughtat & " (ob)" & " (vs " & Module1.Dchoice & ")")
                    Gamesummary.Refresh()
                End If

                ' YNewLine and zx play the same roles as boolz and xxy in the scoring path.
                Dim YNewLine As Boolean = False 'Ball carrier stats
                Dim zx As Integer = 0

                ''-------------------------------------------------
                If vposssb.Visible = True Then ' Here's Vposssb
                    'These updates stats of the carrier and the receiver.  "hQBData" is required.  The rest are not required.
                    Module1.yardline = Module1.yardline + Module1.caughtat
                    ' yardline has just moved by caughtat toward 100. The stats below add
                    ' receiveryards, which equals caughtat on this path, because unequal values
                    ' took the run-after-catch branch.
                    While YNewLine = False
                        ' Same scan and empty-row rule as on the scoring path, here on vQBData.
                        If Module1.passer = vQBData(0, zx).Value Then
                            ' On this path a matched passer gains one in columns 1 and 2 and the
                            ' gain in column 3. Columns 4 and 5 keep their values because the
                            ' catch did not score.
                            vQBData(1, zx).Value = CInt(vQBData(1, zx).Value) + 1
                            vQBData(2, zx).Value = CInt(vQBData(2, zx).Value) + 1
                            vQBData(2, zx).Style.ForeColor = Color.White
                            vQBData(3, zx).Value = CInt(vQBData(3, zx).Value) + Module1.receiveryards
                            YNewLine = True
                        ElseIf vQBData(0, zx).Value = "" Then
                            vQBData(0, zx).Value = Module1.passer
                            vQBData(1, zx).Value = 1
                            vQBData(2, zx).Value = 1 'att
                            vQBData(2, zx).Style.ForeColor = Color.White
                            vQBData(3, zx).Value = Module1.receiveryards
                            ' A new passer row starts with 0 in columns 4 and 5, since this catch
                            ' did not score.
                            vQBData(4, zx).Value = 0
                            vQBData(5, zx).Value = 0
                            YNewLine = True
                        Else : zx = zx + 1
                        End If
                    End While

                    vQBData.Refresh()
                    vQBData.Sort(vQBData.Columns(2), System.ComponentModel.ListSortDirection.Descending)

                    ' Reset because the sort has just reordered the rows, as on the scoring path.
                    zx = 0
                    YNewLine = False

                    While YNewLine = False ' checks for and updates the reciver in receiving stats
                        ' Receptions and yards rise. Column 3, the touchdown count on the scoring
                        ' path, is left as it is.
                        If Module1.receivername = vWRdata(0, zx).Value Then
                            vWRdata(1, zx).Value = CInt(vWRdata(1, zx).Value) + 1 'receptions
                            vWRdata(1, zx).Style.ForeColor = Color.White
                            vWRdata(2, zx).Value = CInt(vWRdata(2, zx).Value) + Module1.receiveryards
                            YNewLine = True
                        ElseIf vWRdata(0, zx).Value = "" Then
                            vWRdata(0, zx).Value = Module1.receivername
                            vWRdata(1, zx).Value = 1
                            vWRdata(1, zx).Style.ForeColor = Color.White
                            vWRdata(2, zx).Value = Module1.receiveryards
                            ' A new receiver row starts with 0 in columns 3 and 4 for the same
                            ' reason.
                            vWRdata(3, zx).Value = 0
                            vWRdata(4, zx).Value = 0
                            YNewLine = True
                        Else : zx = zx + 1
                        End If
                    End While

                    vWRdata.Refresh()
                    vWRdata.Sort(vWRdata.Columns(1), System.ComponentModel.ListSortDirection.Descending)

                    zx = 0
                    YNewLine = False

                Else  'hPosssb 
                    ' The h side moves toward 0. Example: the 40 with caughtat 7 becomes 33.
                    Module1.yardline = Module1.yardline - Module1.caughtat

                    While YNewLine = False 'highlights the player and uodates stats
                        ' Same passer update as the v side of this path, on hQBdata, with no
                        ' touchdown added.
                        If Module1.passer = hQBdata(0, zx).Value Then
                            hQBdata(1, zx).Value = CInt(hQBdata(1, zx).Value) + 1
                            hQBdata(2, zx).Value = CInt(hQBdata(2, zx).Value) + 1
                            hQBdata(2, zx).Style.ForeColor = Color.White
                            hQBdata(3, zx).Value = CInt(hQBdata(3, zx).Value) + Module1.receiveryards
                            YNewLine = True
                        ElseIf hQBdata(0, zx).Value = "" Then
                            hQBdata(0, zx).Value = Module1.passer
                            hQBdata(1, zx).Value = 1
                            hQBdata(2, zx).Value = 1
                            hQBdata(2, zx).Style.ForeColor = Color.White
                            hQBdata(3, zx).Value = Module1.receiveryards
                            hQBdata(4, zx).Value = 0
                            hQBdata(5, zx).Value = 0
                            YNewLine = True
                        Else : zx = zx + 1
                        End If
                    End While

                    hQBdata.Refresh()
                    hQBdata.Sort(hQBdata.Columns(2), System.ComponentModel.ListSortDirection.Descending)

                    zx = 0
                    YNewLine = False

                    While YNewLine = False 'checks for and updates receiver stats
                        ' Same receiver update as the v side of this path, on hWRData.
                        If Module1.receivername = hWRData(0, zx).Value Then
                            hWRData(1, zx).Value = CInt(hWRData(1, zx).Value) + 1 'receptions
                            hWRData(1, zx).Style.ForeColor = Color.White
                            hWRData(2, zx).Value = CInt(hWRData(2, zx).Value) + Module1.receiveryards
                            YNewLine = True
                        ElseIf hWRData(0, zx).Value = "" Then
                            hWRData(0, zx).Value = Module1.receivername
                            hWRData(1, zx).Value = 1
                            hWRData(1, zx).Style.ForeColor = Color.White
                            hWRData(2, zx).Value = Module1.receiveryards
                            hWRData(3, zx).Value = 0
                            hWRData(4, zx).Value = 0
                            YNewLine = True
                        Else : zx = zx + 1
                        End If
                    End While

                    hWRData.Refresh()
                    hWRData.Sort(hWRData.Columns(1), System.ComponentModel.ListSortDirection.Descending)

                    zx = 0
                    YNewLine = False
                End If


                ' Runs after yardline has moved by the catch.
                Yardlinetoballon()
                ' Runyards takes the catch gain, the same figure just added to or taken from
                ' yardline.
                Module1.Runyards = Module1.caughtat
                ' On this path Clock runs after the ball has moved and Runyards has been set. The
                ' run-after-catch path calls neither Clock nor Yardlinetoballon in this method,
                ' and it writes no Gamesummary line.
                Clock()


                ' Only when stopclockonob is 1 is obreceiver cleared and the clock flagged as
                ' stopped; otherwise obreceiver keeps its non-zero value. This runs after Clock()
                ' has already been called for the play.
                If Module1.stopclockonob = 1 And Not Module1.obreceiver = 0 Then
                    ' The test above reads as Not (obreceiver = 0), because = binds tighter than
                    ' Not, so any non-zero obreceiver qualifies.
                    Module1.obreceiver = 0
                    ' clock_is_stopped is only ever set True in this method, never False.
                    Module1.clock_is_stopped = True
                End If

                ' 1990 gives 4975 ms, and other values wait three times speeed. Interval is an
                ' Integer, so speeed * 2.5 is a Double that gets converted with rounding.
                If Module1.speeed = 1990 Then
                    ' Only speeed 1990 reaches this multiplication, and 1990 times 2.5 is exactly
                    ' 4975, so no rounding takes place.
                    Timer3.Interval = Module1.speeed * 2.5
                Else : Timer3.Interval = Module1.speeed * 3
                End If

                ' Set only on this stopped-at-the-catch path; the touchdown and run-after-catch
                ' paths leave check1Dor4D untouched.
                Module1.check1Dor4D = True

            End If

        End If

    End Sub

    '------------------------------------------------------------------------------------------------------------------------

End Class
