' Resolves one running play, from the runner's rating through the yardage roll to commentary,
' score, log lines and result flags. RunMIDACTION reads the running side's data from the v- or
' h-prefixed tables, depending on whether vposssb is visible, and the defence from the other set.
' It adjusts and clamps a rating, rolls yards, may let one lineman's block swing the result, and
' caps the gain at the goal line. It then branches on loss, no gain, 1, 2–3, 4–9 or 10+ yards, and
' resolves tackle, flag, injury or fumble through one shared unipenalty roll. It leaves its
' results in shared fields such as yardline, scores, Runyards, check1Dor4D, personal_foul,
' hold_offense, run_fum_lost and runtier1–3.
Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' The order of steps is fixed. The rating (runner) is finished and clamped before the yardage
    ''' roll. The block swing, the third-quarter cap and the goal-line cap all happen before the
    ''' outcome branches. Every branch that moves the ball changes yardline before calling
    ''' Yardlinetoballon(). The method tests vposssb.Visible again at each step rather than once, so
    ''' it relies on that visibility staying the same for the whole call; hposssb.Visible is tested
    ''' as the opposite case.
    ''' </summary>
    Sub RunMIDACTION()
        ' Per-play outputs are cleared first, so a branch that does not touch them leaves a known
        ' value. xpallow stays 0 unless a touchdown branch sets it to 1. Fumblecheck stays 0
        ' unless a lost fumble sets it. clock_is_stopped turns True only out of bounds with
        ' stopclockonob = 1. fatiguecarries stays 0 when the carrier is missing from the carries
        ' grid.
        xpallow = 0
        Fumblecheck = 0
        clock_is_stopped = False
        fatiguecarries = 0

        ' With vposssb visible, the runner is rated from the v-prefixed tables and the defence
        ' from the h-prefixed ones. The Else half below is the same logic with the prefixes
        ' swapped, so any change to one half has to be made in the other as well.
        If vposssb.Visible = True Then
            ' An empty grid skips the scan, leaving fatiguecarries at 0, which is below every
            ' carry cap used further down.
            If vRBData.RowCount > 0 Then
                ' Scans every row, comparing column 0 with ballcarrier and taking column 1 as the
                ' carry count. The loop does not stop at the first hit, so if a name appears in
                ' two rows the last row wins.
                For RBfatigue As Integer = 0 To Me.vRBData.RowCount - 1 Step +1
                    If ballcarrier = vRBData(0, RBfatigue).Value Then fatiguecarries = vRBData(1, RBfatigue).Value
                Next
            End If
            ' RBKick is the carrier's base rating and RBFatiguein is added to it. The 70 and 0
            ' here are only starting values, because the If/ElseIf chain below assigns both on
            ' every path.
            Dim RBKick As Integer = 70
            Dim RBFatiguein As Integer = 0
            ' Each branch compares ballcarrier with one vraw slot and reads the rating from a
            ' fixed offset of that slot. For the 60 to 181 group the offset is +1 (60→61, 71→72
            ' and so on). For the 28, 36, 44 and 52 group it is +3 (28→31, 36→39 and so on). Each
            ' rating is paired with the fatigue field of the same position. If two slots hold the
            ' same name, the earlier branch wins.
            If ballcarrier = vraw(60) Then
                RBKick = vraw(61)
                RBFatiguein = vRB1fatigue
            ElseIf ballcarrier = vraw(71) Then
                RBKick = vraw(72)
                RBFatiguein = vRB2fatigue
            ElseIf ballcarrier = vraw(82) Then
                RBKick = vraw(83)
                RBFatiguein = vRB3fatigue
            ElseIf ballcarrier = vraw(93) Then
                RBKick = vraw(94)
                RBFatiguein = vRB4fatigue
            ElseIf ballcarrier = vraw(104) Then
                RBKick = vraw(105)
                RBFatiguein = vRB5fatigue
            ElseIf ballcarrier = vraw(28) Then
                RBKick = vraw(31)
                RBFatiguein = vQB1runfatigue
            ElseIf ballcarrier = vraw(36) Then
                RBKick = vraw(39)
                RBFatiguein = vQB2runfatigue
            ElseIf ballcarrier = vraw(44) Then
                RBKick = vraw(47)
                RBFatiguein = vQB3runfatigue
            ElseIf ballcarrier = vraw(52) Then
                RBKick = vraw(55)
                RBFatiguein = vQB4runfatigue
            ElseIf ballcarrier = vraw(115) Then
                RBKick = vraw(116)
                RBFatiguein = vWR1fatigue
            ElseIf ballcarrier = vraw(126) Then
                RBKick = vraw(127)
                RBFatiguein = vWR2fatigue
            ElseIf ballcarrier = vraw(137) Then
                RBKick = vraw(138)
                RBFatiguein = vWR3fatigue
            ElseIf ballcarrier = vraw(148) Then
                RBKick = vraw(149)
                RBFatiguein = vWR4fatigue
            ElseIf ballcarrier = vraw(159) Then
                RBKick = vraw(160)
                RBFatiguein = vWR5fatigue
            ElseIf ballcarrier = vraw(170) Then
                RBKick = vraw(171)
                RBFatiguein = vWR6fatigue
            ElseIf ballcarrier = vraw(181) Then
                RBKick = vraw(182)
                RBFatiguein = vWR7fatigue
            Else
                RBKick = vraw(193)
                RBFatiguein = vWR8fatigue
            End If
            ' The carry cap depends on who is running: 30 when ballcarrier equals vraw(411), 20
            ' for vraw(412), 15 for the name selected in vQBComboBox1, and 10 for everyone else.
            ' Reaching the cap replaces the rating with 70, the floor enforced later. A worn-out
            ' carrier still gets every adjustment that follows, but starts from the bottom.
            If ballcarrier = vraw(411) Then
                If fatiguecarries >= 30 Then
                    runner = 70
                Else
                    ' Below the cap the rating is base plus fatigue term. For example, a base of
                    ' 82, a fatigue term of 3 and 12 carries against a cap of 30 gives runner =
                    ' 85.
                    runner = RBKick + RBFatiguein
                End If
            ElseIf ballcarrier = vraw(412) Then
                If fatiguecarries >= 20 Then
                    runner = 70
                Else
                    runner = RBKick + RBFatiguein
                End If
            ElseIf ballcarrier = vQBComboBox1.SelectedItem Then
                If fatiguecarries >= 15 Then
                    runner = 70
                Else
                    runner = RBKick + RBFatiguein
                End If
            Else
                ' Every carrier not matched by the three tests above uses the 10-carry cap, so 10
                ' or more recorded carries drops runner to 70.
                If fatiguecarries >= 10 Then
                    runner = 70
                Else
                    runner = RBKick + RBFatiguein
                End If
            End If
        Else
            ' Mirror of the block above for the h-prefixed side. It uses the same grid layout,
            ' slot offsets and carry caps, reading hRBdata, hraw and the h fatigue fields.
            If hRBdata.RowCount > 0 Then
                For RBfatigue As Integer = 0 To Me.hRBdata.RowCount - 1 Step +1
                    If ballcarrier = hRBdata(0, RBfatigue).Value Then fatiguecarries = hRBdata(1, RBfatigue).Value
                Next
            End If
            Dim RBKick As Integer = 70
            Dim RBFatiguein As Integer = 0
            ' Same slot-and-offset chain as the v side. The final Else falls back to hraw(193) and
            ' hWR8fatigue.
            If ballcarrier = hraw(60) Then
                RBKick = hraw(61)
                RBFatiguein = hRB1fatigue
            ElseIf ballcarrier = hraw(71) Then
                RBKick = hraw(72)
                RBFatiguein = hRB2fatigue
            ElseIf ballcarrier = hraw(82) Then
                RBKick = hraw(83)
                RBFatiguein = hRB3fatigue
            ElseIf ballcarrier = hraw(93) Then
                RBKick = hraw(94)
                RBFatiguein = hRB4fatigue
            ElseIf ballcarrier = hraw(104) Then
                RBKick = hraw(105)
                RBFatiguein = hRB5fatigue
            ElseIf ballcarrier = hraw(28) Then
                RBKick = hraw(31)
                RBFatiguein = hQB1runfatigue
            ElseIf ballcarrier = hraw(36) Then
                RBKick = hraw(39)
                RBFatiguein = hQB2runfatigue
            ElseIf ballcarrier = hraw(44) Then
                RBKick = hraw(47)
                RBFatiguein = hQB3runfatigue
            ElseIf ballcarrier = hraw(52) Then
                RBKick = hraw(55)
                RBFatiguein = hQB4runfatigue
            ElseIf ballcarrier = hraw(115) Then
                RBKick = hraw(116)
                RBFatiguein = hWR1fatigue
            ElseIf ballcarrier = hraw(126) Then
                RBKick = hraw(127)
                RBFatiguein = hWR2fatigue
            ElseIf ballcarrier = hraw(137) Then
                RBKick = hraw(138)
                RBFatiguein = hWR3fatigue
            ElseIf ballcarrier = hraw(148) Then
                RBKick = hraw(149)
                RBFatiguein = hWR4fatigue
            ElseIf ballcarrier = hraw(159) Then
                RBKick = hraw(160)
                RBFatiguein = hWR5fatigue
            ElseIf ballcarrier = hraw(170) Then
                RBKick = hraw(171)
                RBFatiguein = hWR6fatigue
            ElseIf ballcarrier = hraw(181) Then
                RBKick = hraw(182)
                RBFatiguein = hWR7fatigue
            Else
                RBKick = hraw(193)
                RBFatiguein = hWR8fatigue
            End If
            ' Same cap ladder as the v side, with hraw(411) at 30, hraw(412) at 20 and
            ' hQBCombobox1's selection at 15.
            If ballcarrier = hraw(411) Then
                If fatiguecarries >= 30 Then
                    runner = 70
                Else
                    runner = RBKick + RBFatiguein
                End If
            ElseIf ballcarrier = hraw(412) Then
                If fatiguecarries >= 20 Then
                    runner = 70
                Else
                    runner = RBKick + RBFatiguein
                End If
            ElseIf ballcarrier = hQBCombobox1.SelectedItem Then
                If fatiguecarries >= 15 Then
                    runner = 70
                Else
                    runner = RBKick + RBFatiguein
                End If
            Else
                If fatiguecarries >= 10 Then
                    runner = 70
                Else
                    runner = RBKick + RBFatiguein
                End If
            End If
        End If

        'MIDDLE BLOCKSET
        Select Case defenseeffect
            ' defenseeffect shifts the rating in 6-point steps. 1 leaves it alone, 2 and 3 lower
            ' it by 12 and 6, and 4, 5 and 6 raise it by 6, 12 and 18; any other value changes
            ' nothing. This runs before the clamp, so 74 − 12 = 62 still ends up at 70.
            Case 1

            Case 2
                runner = runner - 12
            Case 3
                runner = runner - 6
            Case 4
                runner = runner + 6
            Case 5
                runner = runner + 12
            Case 6
                runner = runner + 18
        End Select

        'MIDDLE TACKLESET
        Dim DEFsack As Integer = 0
        ' The defensive figure is read from the opposite side's label: hrdSTAR when the v side
        ' runs, vrdSTAR when the h side runs. CInt on label text throws an InvalidCastException if
        ' the text is not numeric, so these labels must hold numbers before a run is resolved.
        If vposssb.Visible = True Then
            DEFsack = CInt(hrdSTAR.Text)
        Else
            DEFsack = CInt(vrdSTAR.Text)
        End If
        ' A higher defensive figure costs the runner more. Under 75 adds 10, 75–79 adds 5, 80–89
        ' leaves the rating unchanged through two bands, 90–94 takes 5, and anything higher falls
        ' to Case Else and takes 10. Example: a figure of 92 turns a runner of 83 into 78.
        Select Case DEFsack
            Case 0 To 74
                runner = runner + 10
            Case 75 To 79
                runner = runner + 5
            Case 80 To 84
                runner = runner + 0
            Case 85 To 89
                runner = runner - 0
            Case 90 To 94
                runner = runner - 5
            Case Else
                runner = runner - 10
        End Select

        'FAVOR TACKLESET
        If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Then
            ' A gap of two or more gives the full 20, a gap of exactly one gives 10. Example:
            ' running side 3 against 5 satisfies 3 < 5 − 1, so +20. Running side 4 against 5
            ' passes only the outer test, so +10.
            If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) - 1 Or hposssb.Visible = True And CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                runner = runner + 20 'UP/DOWN
            Else
                runner = runner + 10 'UP/DOWN
            End If
        ElseIf vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Then
            ' Mirror thresholds for a running side whose 514 value is higher than the defence's.
            ' More than one above costs 20, exactly one above costs 10. Example: 6 against 4 gives
            ' −20, 5 against 4 gives −10.
            If vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) + 1 Or hposssb.Visible = True And CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                runner = runner - 20 'UP/DOWN
            Else
                runner = runner - 10 'UP/DOWN
            End If
        End If

        ' The rating is clamped to 70–100 after all adjustments. This keeps both yardage tables in
        ' range: the four bands of the index-3 table cover exactly 70–100, and the formula table
        ' receives an lrun between 3 and 6.
        If runner < 70 Then runner = 70

        If runner > 100 Then runner = 100

        Dim RBrun As Integer = 0
        ' One roll of 1 to 100 (Next's upper bound of 101 is exclusive) drives whichever yardage
        ' table is used. Its value is not reused after that.
        RBrun = Dice.Next(1, 101)
        ' Runtype index 3 uses a short-yardage table whose only results are −1, 0, 1 and 2 yards.
        ' Every other index uses the rating formula below, with its wider spread and breakaway
        ' results.
        If Runtype.SelectedIndex = 3 Then '13/10/2022 A WHOLE NEW WAY TO CREATE RUNS
            ' Each rating band splits the roll into four ranges, and the trailing comments give
            ' each range's share of the rolls. Higher bands move weight from 0 towards 2 yards: a
            ' 2-yard result needs a roll of 95 or more at 70–74, but only 78 or more at 95–100.
            Select Case runner
                Case 70 To 74
                    Select Case RBrun
                        Case 0 To 20 '20
                            Runyards = -1
                        Case 21 To 50 '30
                            Runyards = 0
                        Case 51 To 94 '44
                            Runyards = 1
                        Case 95 To 101 '6
                            Runyards = 2
                    End Select
                Case 75 To 84
                    Select Case RBrun
                        Case 0 To 26 '26
                            Runyards = -1
                        Case 27 To 39 '13
                            Runyards = 0
                        Case 40 To 92 '53
                            Runyards = 1
                        Case 93 To 101 '9
                            Runyards = 2
                    End Select
                ' Example: runner 88 with a roll of 60 lands in 30–85 and gains 1 yard; a roll of
                ' 90 gains 2; a roll of 10 loses 1.
                Case 85 To 94
                    Select Case RBrun
                        Case 0 To 16 '16
                            Runyards = -1
                        Case 17 To 29 '13
                            Runyards = 0
                        Case 30 To 85 '56
                            Runyards = 1
                        Case 86 To 101 '16
                            Runyards = 2
                    End Select
                Case 95 To 100
                    Select Case RBrun
                        Case 0 To 14 '14
                            Runyards = -1
                        Case 15 To 18 '4
                            Runyards = 0
                        Case 19 To 77 '59
                            Runyards = 1
                        Case 78 To 101 '24
                            Runyards = 2
                    End Select
            End Select
        Else
            ' lrun is the rating scaled to yards: (runner − 40) / 10. So 70 gives 3, 85 gives 4.5
            ' and 100 gives 6. The rating is a clamped whole number and VB's / divides without
            ' truncating, so lrun is always a multiple of 0.1 from 3 to 6.
            Dim lrun As Decimal = ((runner - 40) / 10)
            ' Rolls up to 46 give lrun itself, through two ranges that both leave it unchanged.
            ' 47–57 give one yard less. 58–71 step down one yard per pair of rolls, to lrun − 8.
            ' 72–73 turn lrun into a loss, and 74–97 add to or replace it. 98 and up are
            ' breakaways.
            Select Case RBrun
                Case 0 To 35 '36
                    Runyards = lrun
                Case 36 To 46 '11
                    Runyards = lrun - 0
                Case 47 To 57 '11
                    ' Example: runner 85 gives lrun 4.5, so a roll of 50 yields 3.5, which the
                    ' away-from-zero rounding below turns into 4.
                    Runyards = lrun - 1
                Case 58 To 59 '2
                    ' These pairs produce losses once the subtraction passes lrun. With lrun 4.5,
                    ' rolls 64–65 give −0.5, which rounds to −1. Rolls 70–71 give −3.5, which
                    ' rounds to −4 and is then softened to −2 by the rule for losses beyond 2.
                    Runyards = lrun - 2
                Case 60 To 61 '2
                    Runyards = lrun - 3
                Case 62 To 63 '2
                    Runyards = lrun - 4
                Case 64 To 65 '2
                    Runyards = lrun - 5
                Case 66 To 67 '2
                    Runyards = lrun - 6
                Case 68 To 69 '2
                    Runyards = lrun - 7
                Case 70 To 71 '2
                    Runyards = lrun - 8
                Case 72 To 73 '2
                    ' Turns the base into a loss of the same size. lrun 4.5 becomes −4.5, rounds
                    ' to −5, and is softened to −3.
                    Runyards = lrun * -1
                Case 74 To 81 '8
                    Runyards = lrun + 1
                Case 82 To 89 '8
                    Runyards = lrun + 2
                Case 90 To 91 '2
                    ' Doubles the base, so 3–6 becomes 6–12 yards; with a high enough rating this
                    ' range alone can reach the 10-plus branch.
                    Runyards = lrun * 2
                Case 92 To 93 '2
                    ' Rolls 92–95 ignore the rating and give a fixed 5 or 3 yards.
                    Runyards = 5
                Case 94 To 95 '2
                    Runyards = 3
                Case 96 To 97 '2
                    Runyards = lrun + 5
                Case 98 '1
                    ' A roll of 98 gives 10 to 20 yards, whatever the rating.
                    Runyards = Dice.Next(10, 21)
                Case 99
                    ' On 99 the breakaway size depends on lrun. Because lrun moves in steps of
                    ' 0.1, these bounds split it into four bands: 3.0–3.4 (runner 70–74) gives
                    ' 5–15, 3.5–4.4 (75–84) gives 10–30, 4.5–5.4 (85–94) gives 10–69, and 5.5–6.0
                    ' (95–100) gives 10–89.
                    Select Case lrun
                        Case 3 To 3.4444
                            Runyards = Dice.Next(5, 16)
                        Case 3.4445 To 4.4444
                            Runyards = Dice.Next(10, 31)
                        Case 4.4445 To 5.4444
                            Runyards = Dice.Next(10, 70)
                        Case 5.4445 To 6
                            Runyards = Dice.Next(10, 90)
                    End Select
                ' The top roll gives 30 to 120 yards. Anything past the goal line is cut back by
                ' the end-zone cap further down.
                Case 100 To 101 '2
                    Runyards = Dice.Next(30, 121)
            End Select
        End If

        ' Rounds to whole yards, sending halves away from zero, so 3.5 becomes 4 and −0.5 becomes
        ' −1. The outcome Select Case blocks below match whole-number ranges, so the rounding has
        ' to happen before them.
        Runyards = Math.Round(Runyards, 0, MidpointRounding.AwayFromZero)

        ' Losses worse than 2 yards are reduced by 2: −3 becomes −1, −5 becomes −3, and −6 becomes
        ' −4. −1 and −2 are left as they are.
        If Runyards < -2 Then Runyards = Runyards + 2
        '------------------------------RUN----------------------------------------------------

        'INJURY SECTION
        Dim DFG As String = ""
        Dim Dfgyn As Integer = 0
        Dim blockinfo As String = ""
        ' A lineman's block can swing only an extreme run: a loss, or a gain above 5 yards.
        ' Scrambles and results of 0 to 5 yards skip the whole section.
        If runORscramble <> "scrambles" And (Runyards < 0 Or Runyards > 5) Then
            ' Dice.Next(1, 6) yields 1 to 5, so matching 3 gives a one-in-five chance that a block
            ' decides the play.
            Dim gfd As Integer = Dice.Next(1, 6)
            If gfd = 3 Then
                ' injOL counts uninjured linemen whose name slot equals one of slots 509–513.
                ' noinjOL counts uninjured linemen whose name matches none of those slots.
                Dim injOL As Integer = 0
                Dim noinjOL As Integer = 0
                If vposssb.Visible = True Then
                    ' In a single-line If, the inner If owns the Else. So an injured lineman is
                    ' counted in neither counter rather than landing in noinjOL. The lineman name
                    ' slots are 469, 474, 479 and so on up to 504, five apart.
                    If vOL1injured = False Then If vraw(469) = vraw(509) Or vraw(469) = vraw(510) Or vraw(469) = vraw(511) Or vraw(469) = vraw(512) Or vraw(469) = vraw(513) Then injOL += 1 Else noinjOL += 1
                    If vOL2injured = False Then If vraw(474) = vraw(509) Or vraw(474) = vraw(510) Or vraw(474) = vraw(511) Or vraw(474) = vraw(512) Or vraw(474) = vraw(513) Then injOL += 1 Else noinjOL += 1
                    If vOL3injured = False Then If vraw(479) = vraw(509) Or vraw(479) = vraw(510) Or vraw(479) = vraw(511) Or vraw(479) = vraw(512) Or vraw(479) = vraw(513) Then injOL += 1 Else noinjOL += 1
                    If vOL4injured = False Then If vraw(484) = vraw(509) Or vraw(484) = vraw(510) Or vraw(484) = vraw(511) Or vraw(484) = vraw(512) Or vraw(484) = vraw(513) Then injOL += 1 Else noinjOL += 1
                    If vOL5injured = False Then If vraw(489) = vraw(509) Or vraw(489) = vraw(510) Or vraw(489) = vraw(511) Or vraw(489) = vraw(512) Or vraw(489) = vraw(513) Then injOL += 1 Else noinjOL += 1
                    If vOL6injured = False Then If vraw(494) = vraw(509) Or vraw(494) = vraw(510) Or vraw(494) = vraw(511) Or vraw(494) = vraw(512) Or vraw(494) = vraw(513) Then injOL += 1 Else noinjOL += 1
                    If vOL7injured = False Then If vraw(499) = vraw(509) Or vraw(499) = vraw(510) Or vraw(499) = vraw(511) Or vraw(499) = vraw(512) Or vraw(499) = vraw(513) Then injOL += 1 Else noinjOL += 1
                    If vOL8injured = False Then If vraw(504) = vraw(509) Or vraw(504) = vraw(510) Or vraw(504) = vraw(511) Or vraw(504) = vraw(512) Or vraw(504) = vraw(513) Then injOL += 1 Else noinjOL += 1
                Else
                    ' Same counting for the h-prefixed line, comparing hraw slots and using the h
                    ' injury flags.
                    If hOL1injured = False Then If hraw(469) = hraw(509) Or hraw(469) = hraw(510) Or hraw(469) = hraw(511) Or hraw(469) = hraw(512) Or hraw(469) = hraw(513) Then injOL += 1 Else noinjOL += 1
                    If hOL2injured = False Then If hraw(474) = hraw(509) Or hraw(474) = hraw(510) Or hraw(474) = hraw(511) Or hraw(474) = hraw(512) Or hraw(474) = hraw(513) Then injOL += 1 Else noinjOL += 1
                    If hOL3injured = False Then If hraw(479) = hraw(509) Or hraw(479) = hraw(510) Or hraw(479) = hraw(511) Or hraw(479) = hraw(512) Or hraw(479) = hraw(513) Then injOL += 1 Else noinjOL += 1
                    If hOL4injured = False Then If hraw(484) = hraw(509) Or hraw(484) = hraw(510) Or hraw(484) = hraw(511) Or hraw(484) = hraw(512) Or hraw(484) = hraw(513) Then injOL += 1 Else noinjOL += 1
                    If hOL5injured = False Then If hraw(489) = hraw(509) Or hraw(489) = hraw(510) Or hraw(489) = hraw(511) Or hraw(489) = hraw(512) Or hraw(489) = hraw(513) Then injOL += 1 Else noinjOL += 1
                    If hOL6injured = False Then If hraw(494) = hraw(509) Or hraw(494) = hraw(510) Or hraw(494) = hraw(511) Or hraw(494) = hraw(512) Or hraw(494) = hraw(513) Then injOL += 1 Else noinjOL += 1
                    If hOL7injured = False Then If hraw(499) = hraw(509) Or hraw(499) = hraw(510) Or hraw(499) = hraw(511) Or hraw(499) = hraw(512) Or hraw(499) = hraw(513) Then injOL += 1 Else noinjOL += 1
                    If hOL8injured = False Then If hraw(504) = hraw(509) Or hraw(504) = hraw(510) Or hraw(504) = hraw(511) Or hraw(504) = hraw(512) Or hraw(504) = hraw(513) Then injOL += 1 Else noinjOL += 1
                End If
                ' injuryOL, from 1 to 10, decides which group the loop below may pick from. 1–6
                ' accepts only linemen named in slots 509–513, 7–9 accepts either group, and 10
                ' accepts only the others. Left alone, the named group is therefore picked from
                ' far more often.
                Dim injuryOL As Integer = Dice.Next(1, 11)
                ' These overrides steer the draw to the group that has candidates. No unmatched
                ' linemen forces 1 (named group only); no matched linemen forces 10 (other group
                ' only).
                If noinjOL < 1 Then injuryOL = 1
                If injOL < 1 Then injuryOL = 10


                ' Draws a lineman number from 1 to 8 until one passes the test for his slot. Since
                ' the draw is uniform, every eligible lineman is equally likely. DFG receives the
                ' name and Dfgyn the value in the slot right after it (470, 475 and so on up to
                ' 505).
                While DFG = ""
                    Dim DFGRand As Integer = Dice.Next(1, 9)
                    If vposssb.Visible = True Then
                        Select Case DFGRand
                            Case 1
                                ' Passes when the lineman is uninjured and either injuryOL < 10
                                ' with his name among slots 509–513, or injuryOL > 6 with his name
                                ' in none of them. The parentheses around the Or matter, because
                                ' And binds tighter than Or in VB.
                                If vOL1injured = False And (injuryOL < 10 And (vraw(469) = vraw(509) Or vraw(469) = vraw(510) Or vraw(469) = vraw(511) Or vraw(469) = vraw(512) Or vraw(469) = vraw(513)) Or injuryOL > 6 And (vraw(469) <> vraw(509) And vraw(469) <> vraw(510) And vraw(469) <> vraw(511) And vraw(469) <> vraw(512) And vraw(469) <> vraw(513))) Then
                                    DFG = vraw(469)
                                    Dfgyn = vraw(470)
                                End If
                            Case 2
                                If vOL2injured = False And (injuryOL < 10 And (vraw(474) = vraw(509) Or vraw(474) = vraw(510) Or vraw(474) = vraw(511) Or vraw(474) = vraw(512) Or vraw(474) = vraw(513)) Or injuryOL > 6 And (vraw(474) <> vraw(509) And vraw(474) <> vraw(510) And vraw(474) <> vraw(511) And vraw(474) <> vraw(512) And vraw(474) <> vraw(513))) Then
                                    DFG = vraw(474)
                                    Dfgyn = vraw(475)
                                End If
                            Case 3
                                If vOL3injured = False And (injuryOL < 10 And (vraw(479) = vraw(509) Or vraw(479) = vraw(510) Or vraw(479) = vraw(511) Or vraw(479) = vraw(512) Or vraw(479) = vraw(513)) Or injuryOL > 6 And (vraw(479) <> vraw(509) And vraw(479) <> vraw(510) And vraw(479) <> vraw(511) And vraw(479) <> vraw(512) And vraw(479) <> vraw(513))) Then
                                    DFG = vraw(479)
                                    Dfgyn = vraw(480)
                                End If
                            Case 4
                                If vOL4injured = False And (injuryOL < 10 And (vraw(484) = vraw(509) Or vraw(484) = vraw(510) Or vraw(484) = vraw(511) Or vraw(484) = vraw(512) Or vraw(484) = vraw(513)) Or injuryOL > 6 And (vraw(484) <> vraw(509) And vraw(484) <> vraw(510) And vraw(484) <> vraw(511) And vraw(484) <> vraw(512) And vraw(484) <> vraw(513))) Then
                                    DFG = vraw(484)
                                    Dfgyn = vraw(485)
                                End If
                            Case 5
                                If vOL5injured = False And (injuryOL < 10 And (vraw(489) = vraw(509) Or vraw(489) = vraw(510) Or vraw(489) = vraw(511) Or vraw(489) = vraw(512) Or vraw(489) = vraw(513)) Or injuryOL > 6 And (vraw(489) <> vraw(509) And vraw(489) <> vraw(510) And vraw(489) <> vraw(511) And vraw(489) <> vraw(512) And vraw(489) <> vraw(513))) Then
                                    DFG = vraw(489)
                                    Dfgyn = vraw(490)
                                End If
                            Case 6
                                If vOL6injured = False And (injuryOL < 10 And (vraw(494) = vraw(509) Or vraw(494) = vraw(510) Or vraw(494) = vraw(511) Or vraw(494) = vraw(512) Or vraw(494) = vraw(513)) Or injuryOL > 6 And (vraw(494) <> vraw(509) And vraw(494) <> vraw(510) And vraw(494) <> vraw(511) And vraw(494) <> vraw(512) And vraw(494) <> vraw(513))) Then
                                    DFG = vraw(494)
                                    Dfgyn = vraw(495)
                                End If
                            Case 7
                                If vOL7injured = False And (injuryOL < 10 And (vraw(499) = vraw(509) Or vraw(499) = vraw(510) Or vraw(499) = vraw(511) Or vraw(499) = vraw(512) Or vraw(499) = vraw(513)) Or injuryOL > 6 And (vraw(499) <> vraw(509) And vraw(499) <> vraw(510) And vraw(499) <> vraw(511) And vraw(499) <> vraw(512) And vraw(499) <> vraw(513))) Then
                                    DFG = vraw(499)
                                    Dfgyn = vraw(500)
                                End If
                            Case Else
                                If vOL8injured = False And (injuryOL < 10 And (vraw(504) = vraw(509) Or vraw(504) = vraw(510) Or vraw(504) = vraw(511) Or vraw(504) = vraw(512) Or vraw(504) = vraw(513)) Or injuryOL > 6 And (vraw(504) <> vraw(509) And vraw(504) <> vraw(510) And vraw(504) <> vraw(511) And vraw(504) <> vraw(512) And vraw(504) <> vraw(513))) Then
                                    DFG = vraw(504)
                                    Dfgyn = vraw(505)
                                End If
                        End Select
                    Else
                        ' Identical draw for the h-prefixed line, using the same injuryOL and the
                        ' h injury flags.
                        Select Case DFGRand
                            Case 1
                                If hOL1injured = False And (injuryOL < 10 And (hraw(469) = hraw(509) Or hraw(469) = hraw(510) Or hraw(469) = hraw(511) Or hraw(469) = hraw(512) Or hraw(469) = hraw(513)) Or injuryOL > 6 And (hraw(469) <> hraw(509) And hraw(469) <> hraw(510) And hraw(469) <> hraw(511) And hraw(469) <> hraw(512) And hraw(469) <> hraw(513))) Then
                                    DFG = hraw(469)
                                    Dfgyn = hraw(470)
                                End If
                            Case 2
                                If hOL2injured = False And (injuryOL < 10 And (hraw(474) = hraw(509) Or hraw(474) = hraw(510) Or hraw(474) = hraw(511) Or hraw(474) = hraw(512) Or hraw(474) = hraw(513)) Or injuryOL > 6 And (hraw(474) <> hraw(509) And hraw(474) <> hraw(510) And hraw(474) <> hraw(511) And hraw(474) <> hraw(512) And hraw(474) <> hraw(513))) Then
                                    DFG = hraw(474)
                                    Dfgyn = hraw(475)
                                End If
                            Case 3
                                If hOL3injured = False And (injuryOL < 10 And (hraw(479) = hraw(509) Or hraw(479) = hraw(510) Or hraw(479) = hraw(511) Or hraw(479) = hraw(512) Or hraw(479) = hraw(513)) Or injuryOL > 6 And (hraw(479) <> hraw(509) And hraw(479) <> hraw(510) And hraw(479) <> hraw(511) And hraw(479) <> hraw(512) And hraw(479) <> hraw(513))) Then
                                    DFG = hraw(479)
                                    Dfgyn = hraw(480)
                                End If
                            Case 4
                                If hOL4injured = False And (injuryOL < 10 And (hraw(484) = hraw(509) Or hraw(484) = hraw(510) Or hraw(484) = hraw(511) Or hraw(484) = hraw(512) Or hraw(484) = hraw(513)) Or injuryOL > 6 And (hraw(484) <> hraw(509) And hraw(484) <> hraw(510) And hraw(484) <> hraw(511) And hraw(484) <> hraw(512) And hraw(484) <> hraw(513))) Then
                                    DFG = hraw(484)
                                    Dfgyn = hraw(485)
                                End If
                            Case 5
                                If hOL5injured = False And (injuryOL < 10 And (hraw(489) = hraw(509) Or hraw(489) = hraw(510) Or hraw(489) = hraw(511) Or hraw(489) = hraw(512) Or hraw(489) = hraw(513)) Or injuryOL > 6 And (hraw(489) <> hraw(509) And hraw(489) <> hraw(510) And hraw(489) <> hraw(511) And hraw(489) <> hraw(512) And hraw(489) <> hraw(513))) Then
                                    DFG = hraw(489)
                                    Dfgyn = hraw(490)
                                End If
                            Case 6
                                If hOL6injured = False And (injuryOL < 10 And (hraw(494) = hraw(509) Or hraw(494) = hraw(510) Or hraw(494) = hraw(511) Or hraw(494) = hraw(512) Or hraw(494) = hraw(513)) Or injuryOL > 6 And (hraw(494) <> hraw(509) And hraw(494) <> hraw(510) And hraw(494) <> hraw(511) And hraw(494) <> hraw(512) And hraw(494) <> hraw(513))) Then
                                    DFG = hraw(494)
                                    Dfgyn = hraw(495)
                                End If
                            Case 7
                                If hOL7injured = False And (injuryOL < 10 And (hraw(499) = hraw(509) Or hraw(499) = hraw(510) Or hraw(499) = hraw(511) Or hraw(499) = hraw(512) Or hraw(499) = hraw(513)) Or injuryOL > 6 And (hraw(499) <> hraw(509) And hraw(499) <> hraw(510) And hraw(499) <> hraw(511) And hraw(499) <> hraw(512) And hraw(499) <> hraw(513))) Then
                                    DFG = hraw(499)
                                    Dfgyn = hraw(500)
                                End If
                            Case Else
                                If hOL8injured = False And (injuryOL < 10 And (hraw(504) = hraw(509) Or hraw(504) = hraw(510) Or hraw(504) = hraw(511) Or hraw(504) = hraw(512) Or hraw(504) = hraw(513)) Or injuryOL > 6 And (hraw(504) <> hraw(509) And hraw(504) <> hraw(510) And hraw(504) <> hraw(511) And hraw(504) <> hraw(512) And hraw(504) <> hraw(513))) Then
                                    DFG = hraw(504)
                                    Dfgyn = hraw(505)
                                End If
                        End Select
                    End If
                End While
                ' blockSET is a 1–10 roll compared with blockSUC below; a lower roll favours the
                ' block.
                Dim blockSET As Integer = Dice.Next(1, 11)
                ' The same 514 comparison used for the rating tilts this roll. If the running side
                ' is lower by two or more, the roll is pinned to 1; lower by exactly one subtracts
                ' 2. Higher by two or more pins it to 10; higher by exactly one adds 2. Equal
                ' values leave the roll as it is.
                If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Then
                    If vposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) - 1 Or hposssb.Visible = True And CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                        blockSET = 1 'UP/DOWN
                    Else
                        blockSET = blockSET - 2 'UP/DOWN
                    End If
                ElseIf vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) Or hposssb.Visible = True And CInt(vraw(514)) < CInt(hraw(514)) Then
                    If vposssb.Visible = True And CInt(vraw(514)) > CInt(hraw(514)) + 1 Or hposssb.Visible = True And CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                        blockSET = 10 'UP/DOWN
                    Else
                        blockSET = blockSET + 2 'UP/DOWN
                    End If
                End If
                ' blockSUC = 6 + 3 × Dfgyn, and the block works when blockSET is below it. Dfgyn 0
                ' gives 6, so untilted rolls 1–5 succeed. Dfgyn 1 gives 9, so rolls 1–8 succeed. A
                ' roll pinned to 10 fails for Dfgyn 0 or 1 and succeeds from 2 upward.
                Dim blockSUC As Integer = 6 + (Dfgyn * 3)
                If blockSET < blockSUC Then
                    ' A good block turns a loss into a 6–15 yard gain, and adds 10–20 yards to a
                    ' gain already above 5. A successful block therefore leaves at least 6 yards
                    ' before the later caps.
                    If Runyards < 0 Then
                        Runyards = Dice.Next(6, 16)
                    Else
                        Runyards = Runyards + Dice.Next(10, 21)
                    End If
                    blockinfo = DFG & " throws a nice block!"
                    ' Credits the good-block counter of the lineman DFG names, found by matching
                    ' his name slot. Select Case takes the first match, so if two linemen share a
                    ' name, the lower-numbered one is credited.
                    If vposssb.Visible = True Then
                        Select Case DFG
                            Case vraw(469)
                                vOL1RBg = vOL1RBg + 1
                            Case vraw(474)
                                vOL2RBg = vOL2RBg + 1
                            Case vraw(479)
                                vOL3RBg = vOL3RBg + 1
                            Case vraw(484)
                                vOL4RBg = vOL4RBg + 1
                            Case vraw(489)
                                vOL5RBg = vOL5RBg + 1
                            Case vraw(494)
                                vOL6RBg = vOL6RBg + 1
                            Case vraw(499)
                                vOL7RBg = vOL7RBg + 1
                            Case vraw(504)
                                vOL8RBg = vOL8RBg + 1
                        End Select
                    Else
                        Select Case DFG
                            Case hraw(469)
                                hOL1RBg = hOL1RBg + 1
                            Case hraw(474)
                                hOL2RBg = hOL2RBg + 1
                            Case hraw(479)
                                hOL3RBg = hOL3RBg + 1
                            Case hraw(484)
                                hOL4RBg = hOL4RBg + 1
                            Case hraw(489)
                                hOL5RBg = hOL5RBg + 1
                            Case hraw(494)
                                hOL6RBg = hOL6RBg + 1
                            Case hraw(499)
                                hOL7RBg = hOL7RBg + 1
                            Case hraw(504)
                                hOL8RBg = hOL8RBg + 1
                        End Select
                    End If

                Else
                    ' A missed block deepens a loss by 2, with a floor of −6, and wipes a gain
                    ' above 5 back to 0, which sends the play into the no-gain branch. Examples:
                    ' −3 becomes −5; −5 would be −7 and is held at −6.
                    If Runyards < 0 Then
                        Runyards = Runyards - 2
                        If Runyards < -6 Then Runyards = -6
                    Else
                        Runyards = 0
                    End If
                    ' blockinfo now ends with the missed-block sentence and is appended to loss
                    ' and no-gain commentary. The fumble texts rewrite it as a blown block.
                    blockinfo = DFG & " missed a block badly."
                    ' Bad-block counterpart of the credit above, using the RBb counters and the
                    ' same first-match rule.
                    If vposssb.Visible = True Then
                        Select Case DFG
                            Case vraw(469)
                                vOL1RBb = vOL1RBb + 1
                            Case vraw(474)
                                vOL2RBb = vOL2RBb + 1
                            Case vraw(479)
                                vOL3RBb = vOL3RBb + 1
                            Case vraw(484)
                                vOL4RBb = vOL4RBb + 1
                            Case vraw(489)
                                vOL5RBb = vOL5RBb + 1
                            Case vraw(494)
                                vOL6RBb = vOL6RBb + 1
                            Case vraw(499)
                                vOL7RBb = vOL7RBb + 1
                            Case vraw(504)
                                vOL8RBb = vOL8RBb + 1
                        End Select
                    Else
                        Select Case DFG
                            Case hraw(469)
                                hOL1RBb = hOL1RBb + 1
                            Case hraw(474)
                                hOL2RBb = hOL2RBb + 1
                            Case hraw(479)
                                hOL3RBb = hOL3RBb + 1
                            Case hraw(484)
                                hOL4RBb = hOL4RBb + 1
                            Case hraw(489)
                                hOL5RBb = hOL5RBb + 1
                            Case hraw(494)
                                hOL6RBb = hOL6RBb + 1
                            Case hraw(499)
                                hOL7RBb = hOL7RBb + 1
                            Case hraw(504)
                                hOL8RBb = hOL8RBb + 1
                        End Select
                    End If
                End If
            Else

            End If
        End If

        '-------------------------------------------------------------------------------------------------------------------------------------------------------------------

        Dim Frand As Integer = Dice.Next(1, 3)

        ' From quarter 2 on, a run of more than 10 yards can be cut to 3 yards. This needs equal
        ' 514 values on both sides and a coin-flip Frand of 2, plus the label test below.
        If qtr > 1 And Runyards > 10 And vraw(514) = hraw(514) And Frand = 2 Then
            ' The cut also needs the defending side's rd label above 78 and the running side's ro
            ' label below it. Example with the v side running: vroSTAR 80 and hrdSTAR 85 give 80 −
            ' 85 = −5 < 0, and 85 > 78, so the gain becomes 3.
            If vposssb.Visible = True And CInt(hrdSTAR.Text) > 78 And CInt(vroSTAR.Text) - CInt(hrdSTAR.Text) < 0 Then
                Runyards = 3
            ElseIf hposssb.Visible = True And CInt(vrdSTAR.Text) > 78 And CInt(hroSTAR.Text) - CInt(vrdSTAR.Text) < 0 Then
                Runyards = 3
            End If
        End If

        ' Caps the gain at the distance to the goal line; the v side moves towards 100, the h side
        ' towards 0. Example: the v side at yardline 92 with 15 yards gets 8; the h side at 6 with
        ' 12 yards gets 6. After this, the touchdown tests below (≥ 100 or ≤ 0) are met exactly.
        If vposssb.Visible = True And Runyards + yardline >= 100 Then
            Runyards = 100 - yardline
        ElseIf hposssb.Visible = True And yardline - Runyards <= 0 Then
            Runyards = yardline
        End If

        ' playcall, from 1 to 10, picks a commentary variant and, in some variants, whether
        ' awardRunTackle() runs. A few paths overwrite it with −1 to force neutral text.
        playcall = Dice.Next(1, 11)

        'TO MATCH KNEES
        If vposssb.Visible = True And hDBactive <= 4 And hLBactive <= 4 And hDLactive <= 4 Then
            hNoinjury = 1
        ElseIf TeamSelect.InjuryBOX.Text = "OFF" Then
            hNoinjury = 1
        End If
        ' For the h side running, vNoinjury follows the same rule using the v-prefixed active
        ' counts.
        If vposssb.Visible = False And vDBactive <= 4 And vLBactive <= 4 And vDLactive <= 4 Then
            vNoinjury = 1
        ElseIf TeamSelect.InjuryBOX.Text = "OFF" Then
            vNoinjury = 1
        End If

        ' Loss branch. A play with archer set to 1 is handed to the pass logic with passresult −1;
        ' otherwise it is a tackle for loss.
        If Runyards < 0 Then
            ' archer is cleared before PassMidAction() is called, so the flag is already 0 while
            ' the pass logic runs.
            If archer = 1 Then
                archer = 0
                passresult = -1
                PassMidAction()
            Else
                ' The tackle-for-loss routine is chosen by the running side (VTFL when the v side
                ' runs), and its sound follows.
                If vposssb.Visible = True Then VTFL() Else HTFL()
                soundTFL()
                ' Safety test: the loss carries the ball to or past the running side's own goal
                ' line (v: yardline + Runyards ≤ 0; h: yardline − Runyards ≥ 100).
                If vposssb.Visible = True And yardline + Runyards <= 0 Or hposssb.Visible = True And yardline - Runyards >= 100 Then
                    ' A scoring play gets a longer Timer3 pause: speeed × 3 when speeed equals
                    ' 1990, otherwise speeed × 4. Plain tackles use the 2.5 and 3 pair instead.
                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                    pbp.Text = "He won't make it out of his own end zone! " & sackerid & " wraps him up for the safety! " & blockinfo
                    If vposssb.Visible = True Then
                        ' Runyards is rewritten to the exact distance to the goal line, so the log
                        ' shows the real loss. Example: yardline 3 with −5 rolled is logged as −3.
                        Runyards = yardline * -1
                        ' The log line holds the down, an ampersand, the distance text, the prior
                        ' spot, the carrier, runORscramble and the logged yards, then the safety
                        ' with the tackler and the defensive call Dchoice.
                        Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " and a SAFETY (TFL: " & sackerid & " " & Dchoice & ")")
                        Gamesummary.Refresh()
                        Conversionfailure()
                        pbp.Refresh()
                        ' A safety gives the defending side 2 points. The score label is updated
                        ' straight away, and a score line goes to both Gamesummary and Summary.
                        hscore = hscore + 2
                        Hsafety2ptsb()
                        hscoresb.Text = hscore
                        hscoresb.Refresh()
                        Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(27) & " " & hscore & ", " & vraw(27) & " " & vscore & " ---")
                        Gamesummary.Refresh()
                        ' The Then-branch is empty: a separator is appended only when Summary's
                        ' text is anything other than that dashed line.
                        If Summary.Text = "---------------------------------------------------------------------------" Then Else Summary.AppendText(Environment.NewLine & "----------")
                        Timeforsum()
                        ' Summary rows are fixed-width. Each holds the quarter; timetosumm, read
                        ' right after Timeforsum(), padded to 5 with zeros; the team name from
                        ' slot 27 padded to 4; and the score padded to 7, with the scoring side's
                        ' score first.
                        Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & hraw(27).ToString.PadRight(4, CChar(" ")) & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " tackled for Safety by " & sackerid)
                        'VI KICKAR OPP
                        safetykick = 1
                        ' safetykick is raised before the stats update and clock call.
                        ' Otcheckvposs() runs last, after the score is already updated.
                        RunstatsUPDATE()
                        Clock()
                        Otcheckvposs()
                    Else
                        ' h-side safety: the goal line is at 100, so the logged loss is (100 −
                        ' yardline) made negative. Example: yardline 97 gives −3.
                        Runyards = (100 - yardline) * -1
                        Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " and a SAFETY (TFL: " & sackerid & " " & Dchoice & ")")
                        Gamesummary.Refresh()
                        Conversionfailure()
                        pbp.Refresh()
                        vscore = vscore + 2
                        Vsafety2ptsb()
                        vscoresb.Text = vscore
                        vscoresb.Refresh()
                        ' Score line for the h-side safety: the v side scored, so its name and
                        ' score come first.
                        Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(27) & " " & vscore & ", " & hraw(27) & " " & hscore & " ---")
                        Gamesummary.Refresh()
                        If Summary.Text = "---------------------------------------------------------------------------" Then Else Summary.AppendText(Environment.NewLine & "----------")
                        Timeforsum()
                        Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & vraw(27).ToString.PadRight(4, CChar(" ")) & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " tackled for Safety by " & sackerid)
                        'VI KICKAR OPP
                        safetykick = 1
                        RunstatsUPDATE()
                        Clock()
                        Otcheckhposs()
                    End If
                Else
                    ' Ordinary tackle for loss. The clock runs first. The commentary then picks
                    ' one of three texts by size: −1, −2 to −4, or anything worse, such as −5 or
                    ' −6.
                    Clock()
                    If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    Select Case Runyards
                        Case -1
                            pbp.Text = "He'll lose a yard! It's " & sackerid & " with the stop! " & blockinfo
                        Case -4 To -2
                            pbp.Text = "He'll lose yards! " & sackerid & " wraps him up in the backfield! " & blockinfo
                        Case Else
                            pbp.Text = "He's tackled for a BIG loss by " & sackerid & "! " & blockinfo
                    End Select
                    ' The ball moves in the running side's direction. Runyards is negative here,
                    ' so the v yardline falls and the h yardline rises.
                    If vposssb.Visible = True Then
                        yardline = yardline + Runyards
                    Else
                        yardline = yardline - Runyards
                    End If
                    pbp.Refresh()
                    Conversionfailure()
                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " (TFL: " & sackerid & " " & Dchoice & ")")
                    Gamesummary.Refresh()
                    Yardlinetoballon()
                    RunstatsUPDATE()
                    ' check1Dor4D is set only for a plain play end; injury, flag and fumble
                    ' outcomes elsewhere set their own flags instead.
                    check1Dor4D = True
                End If
            End If
        ElseIf Runyards = 0 Then
            ' No gain. This branch rolls not just tackles but also no-gain fumbles, injuries and
            ' defensive flags, all through unipenalty.
            archer = 0

            If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
            ' For the v side running, vNoinjury is raised when the carrier's position group is
            ' short of players. The groups are matched by name slot: five slots from 60 to 104
            ' need fewer than 3 active, eight from 115 to 192 fewer than 4, and four from 28 to 52
            ' fewer than 2.
            If vposssb.Visible = True Then
                Select Case ballcarrier
                    Case vraw(60), vraw(71), vraw(82), vraw(93), vraw(104)
                        If vRBactive < 3 Then vNoinjury = 1
                    Case vraw(115), vraw(126), vraw(137), vraw(148), vraw(159), vraw(170), vraw(181), vraw(192)
                        If vWRactive < 4 Then vNoinjury = 1
                    Case vraw(28), vraw(36), vraw(44), vraw(52)
                        If vQBactive < 2 Then vNoinjury = 1
                    Case Else
                End Select
                ' Carriers named in slots 419–422 always get vNoinjury = 1, whatever their group's
                ' active count.
                If ballcarrier = vraw(419) Or ballcarrier = vraw(420) Or ballcarrier = vraw(421) Or ballcarrier = vraw(422) Then vNoinjury = 1
                ' The defending side gets hNoinjury = 1 under the same rule of all three counts at
                ' most 4. The OFF option below sets both flags.
                If hDBactive <= 4 And hLBactive <= 4 And hDLactive <= 4 Then 'For SSB
                    hNoinjury = 1
                End If
                If TeamSelect.InjuryBOX.Text = "OFF" Then
                    hNoinjury = 1
                    vNoinjury = 1
                End If
                ' unipenalty is a 1–100 roll plus the runner's flag. With vNoinjury = 1 it runs
                ' from 2 to 101, so the runner-hurt result (1) cannot occur. With hNoinjury = 1,
                ' the defender-hurt result (7) becomes 8, a plain tackle.
                unipenalty = Dice.Next(1, 101) + vNoinjury
                If hNoinjury = 1 And unipenalty = 7 Then unipenalty = 8
            Else
                ' hNoinjury is reset to 0 before the h-side checks, so for the h side running only
                ' the conditions here can set it.
                hNoinjury = 0
                If TeamSelect.InjuryBOX.Text = "OFF" Then
                    hNoinjury = 1
                    vNoinjury = 1
                End If
                Select Case ballcarrier
                    Case hraw(60), hraw(71), hraw(82), hraw(93), hraw(104)
                        If hRBactive < 3 Then hNoinjury = 1
                    Case hraw(115), hraw(126), hraw(137), hraw(148), hraw(159), hraw(170), hraw(181), hraw(192)
                        If hWRactive < 4 Then hNoinjury = 1
                    Case hraw(28), hraw(36), hraw(44), hraw(52)
                        If hQBactive < 2 Then hNoinjury = 1
                    Case Else
                End Select
                If ballcarrier = hraw(419) Or ballcarrier = hraw(420) Or ballcarrier = hraw(421) Or ballcarrier = hraw(422) Then hNoinjury = 1
                If vDBactive <= 4 And vLBactive <= 4 And vDLactive <= 4 Then 'For SSB
                    vNoinjury = 1
                End If
                ' For the h side running, the roll adds hNoinjury, and vNoinjury decides whether a
                ' 7 becomes 8.
                unipenalty = Dice.Next(1, 101) + hNoinjury
                If vNoinjury = 1 And unipenalty = 7 Then unipenalty = 8
            End If
            ' Rolls of 5 and 6 are moved to 8, so on a no-gain run a flag can come only from the
            ' penalty test below.
            If unipenalty = 5 Or unipenalty = 6 Then unipenalty = 8
            Dim rand5 As Integer = Dice.Next(1, 101)
            ' PI is half the defending side's 464 slot, compared against a 1–100 roll. A value of
            ' 8 gives PI = 4, so when penalties are ON, rolls 1–4 set unipenalty to 5.
            Dim PI As Decimal = 0
            If vposssb.Visible = True Then
                PI = CDec(hraw(464)) / 2
            Else
                PI = CDec(vraw(464)) / 2
            End If
            If rand5 <= PI And TeamSelect.PenaltyBOX.Text = "ON" Then unipenalty = 5
            ' When Time reads exactly 0:15, a pending flag becomes 70, which the table treats as a
            ' plain tackle.
            If (unipenalty = 5 Or unipenalty = 6) And Time = "0:15" Then unipenalty = 70 'PENALTY GOES AWAY WITH TIME
            ' In bad weather (weathernumber beyond ±5) with hiFumble set, a result of 90 becomes a
            ' fumble from 2 to 4, adding one more fumble chance.
            If (weathernumber > 5 Or weathernumber < -5) And hiFumble = True And unipenalty = 90 Then unipenalty = Dice.Next(2, 5)
            ' Outcome table: 0, 1, 7 and 8–105 are tackles, with 1 marking the runner hurt and 7 a
            ' defender. 2–4 are fumbles: 2 lost, 3 and 4 kept. 5 and 6 fall to Case Else as a
            ' flag. On an ordinary roll, 3 results in 100 are fumbles.
            Select Case unipenalty
                Case 0, 1, 7, 8 To 105
                    awardRunTackle()
                    Clock()
                    soundtackle()
                    ' The Case Else text covers playcall 10. tackleris is joined directly to the
                    ' following word, so its own text supplies the separating space.
                    Select Case playcall
                        Case 1
                            pbp.Text = "He's stopped " & tackleris & "at the line of scrimmage for no gain. " & blockinfo
                        Case 2
                            pbp.Text = "He's wrapped up " & tackleris & "right at the line of scrimmage. " & blockinfo
                        Case 3
                            pbp.Text = "He's tripped up " & tackleris & "in the backfield, and only makes the line of scrimmage. " & blockinfo
                        Case 4
                            pbp.Text = "He's hit hard " & tackleris & "and dropped right at the line of scrimmage! " & blockinfo
                        Case 5
                            pbp.Text = "He's dropped by a pair of defenders right at the line of scrimmage! " & blockinfo
                        Case 6
                            pbp.Text = "He's tackled " & tackleris & "right at the line of scrimmage! No gain! " & blockinfo
                        Case 7
                            pbp.Text = "He's tackled " & tackleris & "right at the line of scrimmage! Great defense! " & blockinfo
                        Case 8
                            pbp.Text = "He's dropped " & tackleris & "for no gain! Very well defended! " & blockinfo
                        Case 9
                            pbp.Text = "He's cut down " & tackleris & "at the line of scrimmage without gaining a yard! " & blockinfo
                        Case Else
                            pbp.Text = "He's stopped " & tackleris & "right at the line of scrimmage for no gain. " & blockinfo
                    End Select
                    ' Runyards is 0 here, so yardline does not actually move; the update still
                    ' runs before Yardlinetoballon(), as in the other branches.
                    If vposssb.Visible = True Then
                        yardline = yardline + Runyards
                    Else
                        yardline = yardline - Runyards
                    End If
                    pbp.Refresh()
                    Conversionfailure()
                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                    Gamesummary.Refresh()
                    Yardlinetoballon()
                    RunstatsUPDATE()
                    pbp.Refresh()

                    ' Results 1 and 7 mark an injury and also set injuryTOpenalty; only a clean
                    ' tackle sets check1Dor4D.
                    If unipenalty = 1 Then
                        injuryTOpenalty = True
                        runner_is_hurt = True
                    ElseIf unipenalty = 7 Then
                        injuryTOpenalty = True
                        defender_is_hurt = True
                    Else
                        check1Dor4D = True
                    End If
                ' Fumble at the line of scrimmage. Within this method, pickupchance is a coin flip
                ' that only chooses between two sets of commentary. Whether the ball is lost comes
                ' from unipenalty.
                Case 2 To 4
                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4

                    Dim fumb1 As Integer
                    fumb1 = Dice.Next(1, 3)
                    If fumb1 = 1 Then
                        pickupchance = True
                    Else
                        pickupchance = False
                    End If
                    ' When a block decided the play, blockinfo is rewritten as a blown block
                    ' before the fumble text. Variants 4, 6 and 7 rewrite it again without the
                    ' trailing "! ", because their text starts with "...".
                    If blockinfo.Length > 2 Then blockinfo = DFG & " blew a block for " & ballcarrier & "! "
                    soundfumble()
                    If pickupchance = True Then
                        Select Case playcall
                            Case 1
                                pbp.Text = blockinfo & "He's hit right at the line of scrimmage, and the ball is OUT!  FUMBLE!"
                            Case 2
                                pbp.Text = blockinfo & "He's STRIPPED of the football right at the line of scrimmage!  FUMBLE!"
                            Case 3
                                pbp.Text = blockinfo & "He LOSES the football!  FUMBLE!"
                            Case 4
                                If blockinfo.Length > 2 Then blockinfo = DFG & " blew a block for " & ballcarrier
                                pbp.Text = blockinfo & "...and he FUMBLES the football!  It's loose on the ground!"
                            Case 5
                                pbp.Text = blockinfo & "He's hit and the ball comes OUT!  FUMBLE!"
                            Case 6
                                If blockinfo.Length > 2 Then blockinfo = DFG & " blew a block for " & ballcarrier
                                pbp.Text = blockinfo & "...and he's STRIPPED of the football!  FUMBLE!"
                            Case 7
                                If blockinfo.Length > 2 Then blockinfo = DFG & " blew a block for " & ballcarrier
                                pbp.Text = blockinfo & "...and he LOST the football!  It's on the ground!  FUMBLE!"
                            Case 8
                                pbp.Text = blockinfo & "He slips and FUMBLES the football!  It's bouncing free!"
                            Case 9
                                pbp.Text = blockinfo & "He's hit and FUMBLES the football!  It's bouncing free!"
                            Case Else
                                pbp.Text = blockinfo & "He's hit and the ball pops free!  FUMBLE!"
                        End Select
                    Else
                        Select Case playcall
                            Case 1
                                pbp.Text = blockinfo & "He's hit right at the line of scrimmage, and the ball is OUT!  FUMBLE!  Who has it???"
                            Case 2
                                pbp.Text = blockinfo & "He's STRIPPED of the football right at the line of scrimmage!  FUMBLE!  Who has it???"
                            Case 3
                                pbp.Text = blockinfo & "He LOSES the football!  FUMBLE!  Who has it???"
                            Case 4
                                If blockinfo.Length > 2 Then blockinfo = DFG & " blew a block for " & ballcarrier
                                pbp.Text = blockinfo & "...and he FUMBLES the football!  There's a big pile-up!  Who has it???"
                            Case 5
                                pbp.Text = blockinfo & "He's hit and the ball comes OUT!  FUMBLE!  Who has it???"
                            Case 6
                                If blockinfo.Length > 2 Then blockinfo = DFG & " blew a block for " & ballcarrier
                                pbp.Text = blockinfo & "...and he's STRIPPED of the football!  FUMBLE!  Who has it???"
                            Case 7
                                If blockinfo.Length > 2 Then blockinfo = DFG & " blew a block for " & ballcarrier
                                pbp.Text = blockinfo & "...and he LOST the football!  It's on the ground!  FUMBLE!  Who has it???"
                            Case 8
                                pbp.Text = blockinfo & "He slips and FUMBLES the football!  There's a big pile-up... Who has it???"
                            Case 9
                                pbp.Text = blockinfo & "He's hit and FUMBLES the football!  Players are piling up... Who has it??? "
                            Case Else
                                pbp.Text = blockinfo & "He's hit and the ball pops free!  FUMBLE!  Who fell on top of it???"
                        End Select
                    End If
                    pbp.Refresh()
                    ' yardline moves by Runyards (0) before Conversionfailure() and
                    ' Yardlinetoballon(). This path writes no stats update and no summary line.
                    If vposssb.Visible = True Then
                        yardline = yardline + Runyards
                    Else
                        yardline = yardline - Runyards
                    End If
                    Conversionfailure()
                    Yardlinetoballon()
                    pbp.Refresh()
                    ' A result of 2 is the lost fumble and also sets Fumblecheck = 1; 3 and 4 set
                    ' only run_fum_retained.
                    If unipenalty = 2 Then
                        run_fum_lost = True
                        Fumblecheck = 1
                    Else
                        run_fum_retained = True
                    End If
                ' Flag result: the tackle text ends with a flag notice, and the play is logged and
                ' counted as a normal no-gain run. Only personal_foul is set, so in this branch a
                ' 5 and a 6 lead to the same outcome.
                Case Else
                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                    Clock()
                    soundtackle()
                    Select Case playcall
                        Case 1
                            pbp.Text = "He's stopped at the line of scrimmage for no gain. " & blockinfo & " Flag on the play..."
                        Case 2
                            pbp.Text = "He's wrapped up right at the line of scrimmage. " & blockinfo & " There is a flag down..."
                        Case 3
                            pbp.Text = "He's tripped up in the backfield, and only makes the line of scrimmage. " & blockinfo & " Flag on the play..."
                        Case 4
                            pbp.Text = "He's hit hard and dropped right at the line of scrimmage! " & blockinfo & " There is a flag down..."
                        Case 5
                            pbp.Text = "He's dropped by a pair of defenders right at the line of scrimmage! " & blockinfo & " Flag on the play..."
                        Case 6
                            pbp.Text = "He's tackled right at the line of scrimmage!  No gain! " & blockinfo & " There is a flag down..."
                        Case 7
                            pbp.Text = "He's tackled right at the line of scrimmage... but there is a flag down... " & blockinfo
                        Case 8
                            pbp.Text = "He's dropped for no gain! Very well defended... but there is a flag on the play... " & blockinfo
                        Case 9
                            pbp.Text = "He's cut down at the line of scrimmage... but there is a flag down... " & blockinfo
                        Case 10 To 11
                            pbp.Text = "He's stopped right at the line of scrimmage for no gain. " & blockinfo & " Flag on the play..."
                    End Select
                    pbp.Refresh()
                    If vposssb.Visible = True Then
                        yardline = yardline + Runyards
                    Else
                        yardline = yardline - Runyards
                    End If
                    pbp.Refresh()
                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                    Gamesummary.Refresh()
                    Yardlinetoballon()
                    RunstatsUPDATE()
                    pbp.Refresh()

                    personal_foul = True
            End Select
        Else
            ' Gain branch. Runyards is a whole number of at least 1, split into 1, 2–3, 4–9, and
            ' 10 or more. The first three share one pattern: a touchdown test, then an
            ' out-of-bounds roll, a penalty roll, and a tackle, flag or fumble outcome.
            archer = 0
            Select Case Runyards
                Case 1
                    If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    ' Touchdown when the gain reaches the goal line. After the goal-line cap, a
                    ' 1-yard gain scores only from yardline 99 (v side) or 1 (h side).
                    If vposssb.Visible = True And yardline + Runyards >= 100 Or hposssb.Visible = True And yardline - Runyards <= 0 Then
                        ' In this branch Scoreconv() runs only once the touchdown test passes; in
                        ' the 2–3 yard case it runs before the test.
                        Scoreconv()
                        Soundscore()
                        If blockinfo.Length > 2 Then
                            pbp.Text = "...and he is INTO the end zone!  TOUCHDOWN " & ballcarrier & "!  He got a great block from " & DFG & "!"
                        Else
                            pbp.Text = "...and he is INTO the end zone!  TOUCHDOWN " & ballcarrier & "!"
                        End If
                        pbp.Refresh()
                        ' Timer3 is shortened to speeed × 2 when the scoring side's ocontrol flag
                        ' is set; otherwise it gets the scoring pause.
                        If vposssb.Visible = True And vocontrol = True Then
                            Timer3.Interval = speeed * 2
                        ElseIf hposssb.Visible = True And hocontrol = True Then
                            Timer3.Interval = speeed * 2
                        Else
                            If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        End If
                        'CAN EDIT HERE
                        xpallow = 1
                        ' Six points for the running side. xpallow was set to 1 just above, and
                        ' only the touchdown branches set it.
                        If vposssb.Visible = True Then
                            vscore = vscore + 6
                            Vtdsb()
                            vscoresb.Text = vscore
                            vscoresb.Refresh()
                            Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yard and a touchdown (vs " & Dchoice & ")")
                        Else
                            hscore = hscore + 6
                            Htdsb()
                            hscoresb.Text = hscore
                            hscoresb.Refresh()
                            Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yard and a touchdown (vs " & Dchoice & ")")
                        End If
                        Gamesummary.Refresh()
                        If Summary.Text = "---------------------------------------------------------------------------" Then Else Summary.AppendText(Environment.NewLine & "----------")
                        Timeforsum()
                        If vposssb.Visible = True Then
                            Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & vraw(27).ToString.PadRight(4, CChar(" ")) & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " " & Runyards & " yd Run")
                            'vi pat fras den andra sidan
                            yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
                            ' The ball is re-spotted for the try using the PATBOX choice. The v
                            ' side gets yardline = 100 − choice, the h side gets yardline =
                            ' choice, so both sit that far from the goal they attack. Example: a
                            ' choice of 3 puts the v side at 97 and the h side at 3. BallOn holds
                            ' the choice itself.
                            BallOn = CInt(TeamSelect.PATBOX.SelectedItem)
                            ballOnsb.Text = "2"
                        Else
                            Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & hraw(27).ToString.PadRight(4, CChar(" ")) & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " " & Runyards & " yd Run")
                            'vi pat fras den andra sidan
                            yardline = CInt(TeamSelect.PATBOX.SelectedItem)
                            BallOn = CInt(TeamSelect.PATBOX.SelectedItem)
                            ballOnsb.Text = "2"
                        End If
                        ' Stats and clock are updated after the re-spot, and postTD is raised
                        ' last.
                        RunstatsUPDATE()
                        Clock()
                        postTD = True
                    Else
                        ' Not a touchdown. Obroller() runs first, and obroll decides below between
                        ' out of bounds (3 or less) and a tackle in the field.
                        Obroller()
                        Dim rand5 As Integer = Dice.Next(1, 101)
                        ' Penalty chances are half of each side's 464 slot, stacked on one roll,
                        ' and vraw always forms the lower range whoever is running. Example:
                        ' vraw(464) 6 and hraw(464) 4 give PI = 3 and PII = 3 + 2 = 5. Rolls 1–3
                        ' are a v-side foul, 4–5 an h-side foul.
                        Dim PI As Decimal = CDec(vraw(464)) / 2
                        Dim PII As Decimal = CDec(hraw(464)) / 2
                        PII = PI + PII
                        ' A foul by the running side becomes 5 and one by the defending side
                        ' becomes 3. The outcome tables send 5 and 6 to hold_offense and 3 and 4
                        ' to personal_foul.
                        If rand5 <= PI And TeamSelect.PenaltyBOX.Text = "ON" Then
                            If vposssb.Visible = True Then
                                unipenalty = 5
                            Else
                                unipenalty = 3
                            End If
                        ElseIf rand5 <= PII And TeamSelect.PenaltyBOX.Text = "ON" Then
                            ' Second range of the stacked roll, for the h side's foul: 5 when the
                            ' h side is running, 3 when it is defending.
                            If vposssb.Visible = False Then
                                unipenalty = 5
                            Else
                                unipenalty = 3
                            End If
                        Else
                            'TO MATCH KNEES
                            If vposssb.Visible = True Then
                                ' Without a forced flag, the roll plus the runner's no-injury flag
                                ' picks the outcome. A result of 2 (defender hurt) becomes 11 when
                                ' the defending side's flag is 1. A runner flag of 1 lifts the
                                ' roll past 1, so runner-hurt cannot occur.
                                unipenalty = Dice.Next(1, 101) + vNoinjury
                                If unipenalty = 2 And hNoinjury = 1 Then unipenalty = 11
                            Else
                                unipenalty = Dice.Next(1, 101) + hNoinjury
                                If unipenalty = 2 And vNoinjury = 1 Then unipenalty = 11
                            End If
                            ' On a gain, ordinary rolls never produce a flag: 3–6 become 11, a
                            ' plain tackle.
                            If unipenalty = 5 Or unipenalty = 6 Or unipenalty = 3 Or unipenalty = 4 Then unipenalty = 11
                        End If
                        ' A running-side foul (5 or 6) on down 3 or 4 becomes 11 when Distance is
                        ' −1 or the gain falls short of Distance.
                        If Distance = -1 And (unipenalty = 5 Or unipenalty = 6) And [Down] > 2 Then unipenalty = 11
                        If Runyards < Distance And (unipenalty = 5 Or unipenalty = 6) And [Down] > 2 Then unipenalty = 11
                        ' Flags from 3 to 6 become 70 (a plain play) when Time reads 0:15.
                        If unipenalty > 2 And unipenalty < 7 And Time = "0:15" Then unipenalty = 70
                        ' In bad weather a result of 90 becomes 8, 9 or 10. In the in-field table
                        ' that is a lost fumble, a kept fumble or a tackle; out of bounds, all
                        ' three are ordinary plays.
                        If (weathernumber > 5 Or weathernumber < -5) And hiFumble = True And unipenalty = 90 Then unipenalty = Dice.Next(8, 11) 'EXTENDS FUMBLE OPP TO 8,9,10
                        ' Out-of-bounds path. No fumble can happen here: 0–2 and 7 or more are
                        ' ordinary outcomes, and only 3–6 raise a flag.
                        If obroll <= 3 Then
                            ' A gain above 1 yard is trimmed by one yard before yardline moves.
                            If Runyards > 1 Then Runyards = Runyards - 1
                            If vposssb.Visible = True Then
                                yardline = yardline + Runyards
                            Else
                                yardline = yardline - Runyards
                            End If
                            Select Case unipenalty
                                ' Out of bounds, the play is always logged as a normal run.
                                ' Results 1 and 2 set the hurt flags without injuryTOpenalty,
                                ' unlike the in-field path.
                                Case 0, 1, 2, 7 To 105
                                    ' Variants 2, 3, 6, 7 and Case Else credit a tackler through
                                    ' awardRunTackle() and use tackleris with a tackle sound. The
                                    ' others describe the runner going out, with a whistle sound
                                    ' and no credit.
                                    Select Case playcall
                                        Case 1
                                            pbp.Text = "...and he's forced out of bounds after gaining just a yard."
                                            soundrunningwhistle()
                                        Case 2
                                            awardRunTackle()
                                            pbp.Text = "...and he's hit hard " & tackleris & "and knocked out of bounds after gaining a yard."
                                            soundtackle()
                                        Case 3
                                            awardRunTackle()
                                            pbp.Text = "He's knocked out of bounds " & tackleris & "after gaining just one yard."
                                            soundtackle()
                                        Case 4
                                            pbp.Text = "...and he's out of bounds after gaining a yard."
                                            soundrunningwhistle()
                                        Case 5
                                            pbp.Text = "He can't get free and is forced out of bounds after gaining a yard."
                                            soundrunningwhistle()
                                        Case 6
                                            awardRunTackle()
                                            pbp.Text = "...and he's wrapped up and shoved out of bounds " & tackleris & "after gaining a yard."
                                            soundtackle()
                                        Case 7
                                            awardRunTackle()
                                            pbp.Text = "...and he's knocked out of bounds " & tackleris & "after gaining a yard."
                                            soundtackle()
                                        Case 8
                                            pbp.Text = "He slips and goes out of bounds after gaining just a yard."
                                            soundrunningwhistle()
                                        Case 9
                                            pbp.Text = "It's well defended, he's out of bounds after gaining a yard."
                                            soundrunningwhistle()
                                        Case Else
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = "The play is well-read, he's knocked out of bounds " & tackleris & "after gaining just a yard."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    ' Clock() runs before the out-of-bounds stop is applied, and
                                    ' clock_is_stopped is raised only when stopclockonob is 1.
                                    If stopclockonob = 1 Then clock_is_stopped = True
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yard (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty = 1 Then
                                        runner_is_hurt = True
                                    ElseIf unipenalty = 2 Then
                                        defender_is_hurt = True
                                    Else
                                        check1Dor4D = True
                                    End If
                                Case Else
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    Select Case playcall
                                        Case 1
                                            soundrunningwhistle()
                                            pbp.Text = "...and he's knocked out of bounds after gaining just a yard.  There is a flag down."
                                        Case 2
                                            soundtackle()
                                            pbp.Text = "...and he's hit hard and knocked out of bounds after gaining a yard.  Flag on the play."
                                        Case 3
                                            soundtackle()
                                            pbp.Text = "He's knocked out of bounds after gaining just one yard.  There is a flag down."
                                        Case 4
                                            soundrunningwhistle()
                                            pbp.Text = "...and he's out of bounds after gaining a yard.  There is a flag down on the play."
                                        Case 5
                                            soundtackle()
                                            pbp.Text = "He can't get free and is knocked out of bounds after gaining a yard.  A flag comes in..."
                                        Case 6
                                            soundtackle()
                                            pbp.Text = "...and he's wrapped up and shoved out of bounds after gaining a yard.  There is a flag down."
                                        Case 7
                                            soundtackle()
                                            pbp.Text = "...and he's knocked out of bounds after gaining a yard.  There is a penalty flag down..."
                                        Case 8
                                            soundtackle()
                                            pbp.Text = "He slips and gets knocked out of bounds after gaining a yard.  There is a flag down on the play."
                                        Case 9
                                            soundtackle()
                                            pbp.Text = "It's well defended, he's knocked out of bounds after gaining a yard.  A flag comes in..."
                                        Case 10
                                            soundtackle()
                                            pbp.Text = "The play is well-read, he's knocked out of bounds after gaining just a yard.  Flag on the play."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    If stopclockonob = 1 Then clock_is_stopped = True
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yard (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    ' A result above 4 (5 or 6) is the running side's foul and
                                    ' sets hold_offense; 3 or 4 sets personal_foul.
                                    If unipenalty > 4 Then
                                        hold_offense = True
                                    Else
                                        personal_foul = True
                                    End If
                            End Select
                        Else
                            ' In-field path: yardline moves by the full gain, with no one-yard
                            ' trim.
                            If vposssb.Visible = True Then
                                yardline = yardline + Runyards
                            Else
                                yardline = yardline - Runyards
                            End If
                            'Addition 1: Automatically run earlier
                            If Runtype.SelectedIndex = 3 Then playcall = -1
                            ' The 0:15 rule is applied again with a wider range, 3 to 7, so at
                            ' that time a 7 (a kept fumble below) also becomes a plain play.
                            If unipenalty > 2 And unipenalty < 8 And Time = "0:15" Then unipenalty = 70
                            ' In-field table: 0–2 and 10 or more are tackles, 3–6 are flags, and
                            ' 7–9 are fumbles, with 8 lost and 7 and 9 kept. On an ordinary roll
                            ' that gives 3 fumbles in 100.
                            Select Case unipenalty
                                ' playcall −1 (Runtype index 3) uses one neutral line, but the
                                ' tackle is still credited through awardRunTackle().
                                Case 0, 1, 2, 10 To 105
                                    awardRunTackle()
                                    soundtackle()
                                    Select Case playcall
                                        Case -1
                                            pbp.Text = "...and he picks up a yard on the run."
                                        Case 1
                                            pbp.Text = "...and he's tackled " & tackleris & "after gaining just a yard."
                                        Case 2
                                            pbp.Text = "...and he's hit hard " & tackleris & "and dropped after gaining a yard."
                                        Case 3
                                            pbp.Text = "He's tripped up and taken down " & tackleris & "after gaining just one yard."
                                        Case 4
                                            pbp.Text = "...and he's dropped " & tackleris & "after gaining one yard."
                                        Case 5
                                            pbp.Text = "He's tackled " & tackleris & "after gaining just one yard."
                                        Case 6
                                            pbp.Text = "He fights forward and gains a yard."
                                        Case 7
                                            pbp.Text = "...and a pair of defenders take him down after gaining a yard."
                                        Case 8
                                            pbp.Text = "He slips and gets wrapped up " & tackleris & "after gaining a yard."
                                        Case 9
                                            pbp.Text = "It's well defended, he's hit and stopped " & tackleris & "after gaining a yard."
                                        Case 10
                                            pbp.Text = "The play is well-read, he's hit and dropped after gaining just a yard."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yard (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    ' In the field, results 1 and 2 also set injuryTOpenalty
                                    ' alongside the hurt flag.
                                    If unipenalty = 1 Then
                                        injuryTOpenalty = True
                                        runner_is_hurt = True
                                    ElseIf unipenalty = 2 Then
                                        injuryTOpenalty = True
                                        defender_is_hurt = True
                                    Else
                                        check1Dor4D = True
                                    End If
                                ' Flag after a 1-yard gain: the play is logged and counted as a
                                ' normal run, and then resolved through hold_offense or
                                ' personal_foul.
                                Case 3 To 6
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    soundtackle()
                                    Select Case playcall
                                        Case -1
                                            pbp.Text = "...and he picks up a yard on the run.  There is a flag on the play."
                                        Case 1
                                            pbp.Text = "...and he's tackled after gaining just a yard.  A flag is down."
                                        Case 2
                                            pbp.Text = "...and he's hit hard and dropped after gaining a yard.  There is a flag on the play."
                                        Case 3
                                            pbp.Text = "He's tripped up and taken down after gaining just one yard.  There is a flag down."
                                        Case 4
                                            pbp.Text = "...and he's dropped after gaining one yard.  There is a penalty flag on the play."
                                        Case 5
                                            pbp.Text = "He's tackled after gaining just one yard.  There is a penalty flag on the play."
                                        Case 6
                                            pbp.Text = "He fights forward and gains a yard.  There is a penalty flag on the play."
                                        Case 7
                                            pbp.Text = "...and a pair of defenders take him down after gaining a yard.  There is a flag down."
                                        Case 8
                                            pbp.Text = "He slips and gets wrapped up after gaining a yard.  There is a penalty flag on the play."
                                        Case 9
                                            pbp.Text = "It's well defended, he's hit and stopped after gaining a yard.  There is a flag down."
                                        Case 10
                                            pbp.Text = "The play is well-read, he's hit and dropped after gaining just a yard.  There is a flag down."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yard (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty > 4 Then
                                        hold_offense = True
                                    Else
                                        personal_foul = True
                                    End If
                                Case Else
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    Dim fumb3 As Integer
                                    ' Fumble after a 1-yard gain. yardline has already moved by
                                    ' the gain. Conversionfailure() and Yardlinetoballon() follow,
                                    ' but no stats update or summary line is written.
                                    fumb3 = Dice.Next(1, 3)
                                    If fumb3 = 1 Then
                                        pickupchance = True
                                    Else
                                        pickupchance = False
                                    End If
                                    soundfumble()
                                    If pickupchance = True Then
                                        Select Case playcall
                                            Case 1
                                                pbp.Text = "He's hit, and the ball comes OUT!  FUMBLE!"
                                            Case 2
                                                pbp.Text = "He's STRIPPED of the football!  FUMBLE!"
                                            Case 3
                                                pbp.Text = "He LOSES the football!  FUMBLE!"
                                            Case 4
                                                pbp.Text = "...and he FUMBLES the football!  It's bouncing free!"
                                            Case 5
                                                pbp.Text = "He's hit and the ball comes OUT!  FUMBLE!"
                                            Case 6
                                                pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!"
                                            Case 7
                                                pbp.Text = "...and he LOST the football!  It's on the ground!  FUMBLE!"
                                            Case 8
                                                pbp.Text = "He slips and FUMBLES the football!  It's bouncing loose!"
                                            Case 9
                                                pbp.Text = "He's hit and FUMBLES the football!  It's bouncing free!"
                                            Case Else
                                                pbp.Text = "He's hit and the ball pops free!  FUMBLE!"
                                        End Select
                                    Else
                                        Select Case playcall
                                            Case 1
                                                pbp.Text = "He's hit, and the ball comes OUT!  FUMBLE!  Who has it???"
                                            Case 2
                                                pbp.Text = "He's STRIPPED of the football!  FUMBLE!  Who has it???"
                                            Case 3
                                                pbp.Text = "He LOSES the football!  FUMBLE!  Who has it???"
                                            Case 4
                                                pbp.Text = "...and he FUMBLES the football!  There's a big pile-up!  Who has it???"
                                            Case 5
                                                pbp.Text = "He's hit and the ball comes OUT!  FUMBLE!  Who has it???"
                                            Case 6
                                                pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!  Who has it???"
                                            Case 7
                                                pbp.Text = "...and he LOST the football!  It's on the ground!  FUMBLE!  Who has it???"
                                            Case 8
                                                pbp.Text = "He slips and FUMBLES the football!  There's a big pile-up... Who has it???"
                                            Case 9
                                                pbp.Text = "He's hit and FUMBLES the football!  Players are piling up... Who has it??? "
                                            Case Else
                                                pbp.Text = "He's hit and the ball pops free!  FUMBLE!  Who fell on top of it???"
                                        End Select
                                    End If
                                    pbp.Refresh()
                                    Conversionfailure()
                                    Yardlinetoballon()
                                    ' 8 is the lost fumble and also sets Fumblecheck; 7 and 9 are
                                    ' kept fumbles.
                                    If unipenalty = 8 Then
                                        run_fum_lost = True
                                        Fumblecheck = 1
                                    Else
                                        run_fum_retained = True
                                    End If
                            End Select
                        End If
                    End If
                ' 2–3 yard gains follow the 1-yard pattern with plural wording, plus one extra
                ' rule in the out-of-bounds path.
                Case 2 To 3
                    ' Here Scoreconv() runs before the touchdown test, so it is called for every
                    ' 2–3 yard gain, scoring or not.
                    Scoreconv()
                    If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    If vposssb.Visible = True And yardline + Runyards >= 100 Or hposssb.Visible = True And yardline - Runyards <= 0 Then
                        Soundscore()
                        If blockinfo.Length > 2 Then
                            pbp.Text = "...and he is INTO the end zone!  TOUCHDOWN " & ballcarrier & "!  He got a great block from " & DFG & "!"
                        Else
                            pbp.Text = "...and he is INTO the end zone!  TOUCHDOWN " & ballcarrier & "!"
                        End If
                        pbp.Refresh()
                        If vposssb.Visible = True And vocontrol = True Then
                            Timer3.Interval = speeed * 2
                        ElseIf hposssb.Visible = True And hocontrol = True Then
                            Timer3.Interval = speeed * 2
                        Else
                            If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        End If
                        'END EASY PAT ZONE
                        xpallow = 1
                        If vposssb.Visible = True Then
                            vscore = vscore + 6
                            Vtdsb()
                            vscoresb.Text = vscore
                            vscoresb.Refresh()
                            Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                        Else
                            hscore = hscore + 6
                            Htdsb()
                            hscoresb.Text = hscore
                            hscoresb.Refresh()
                            Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                        End If
                        Gamesummary.Refresh()
                        If Summary.Text = "---------------------------------------------------------------------------" Then Else Summary.AppendText(Environment.NewLine & "----------")
                        Timeforsum()
                        If vposssb.Visible = True Then
                            Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & vraw(27).ToString.PadRight(4, CChar(" ")) & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " " & Runyards & " yd Run")
                            'VI PAT FRÅS DEN ANDRA SIDAN
                            yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
                            BallOn = CInt(TeamSelect.PATBOX.SelectedItem)
                            ballOnsb.Text = "2"
                        Else
                            Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & hraw(27).ToString.PadRight(4, CChar(" ")) & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " " & Runyards & " yd Run")
                            'VI PAT FRÅS DEN ANDRA SIDAN
                            yardline = CInt(TeamSelect.PATBOX.SelectedItem)
                            BallOn = CInt(TeamSelect.PATBOX.SelectedItem)
                            ballOnsb.Text = "2"
                        End If
                        RunstatsUPDATE()
                        Clock()
                        postTD = True
                    Else
                        Obroller()
                        ' Same stacked penalty roll as the 1-yard case, with vraw(464) forming the
                        ' lower range.
                        Dim rand5 As Integer = Dice.Next(1, 101)
                        Dim PI As Decimal = CDec(vraw(464)) / 2
                        Dim PII As Decimal = CDec(hraw(464)) / 2
                        PII = PI + PII
                        If rand5 <= PI And TeamSelect.PenaltyBOX.Text = "ON" Then
                            If vposssb.Visible = True Then
                                unipenalty = 5
                            Else
                                unipenalty = 3
                            End If
                        ElseIf rand5 <= PII And TeamSelect.PenaltyBOX.Text = "ON" Then
                            If vposssb.Visible = False Then
                                unipenalty = 5
                            Else
                                unipenalty = 3
                            End If
                        Else
                            'TO MATCH KNEES
                            If vposssb.Visible = True Then
                                unipenalty = Dice.Next(1, 101) + vNoinjury
                                If unipenalty = 2 And hNoinjury = 1 Then unipenalty = 11
                            Else
                                unipenalty = Dice.Next(1, 101) + hNoinjury
                                If unipenalty = 2 And vNoinjury = 1 Then unipenalty = 11
                            End If
                            If unipenalty = 5 Or unipenalty = 6 Or unipenalty = 3 Or unipenalty = 4 Then unipenalty = 11
                        End If
                        If Distance = -1 And (unipenalty = 5 Or unipenalty = 6) And [Down] > 2 Then unipenalty = 11
                        If Runyards < Distance And (unipenalty = 5 Or unipenalty = 6) And [Down] > 2 Then unipenalty = 11
                        If unipenalty > 2 And unipenalty < 7 And Time = "0:15" Then unipenalty = 70
                        If (weathernumber > 5 Or weathernumber < -5) And hiFumble = True And unipenalty = 90 Then unipenalty = Dice.Next(8, 11) 'EXTENDS FUMBLE OPP TO 8,9,10
                        ' Out-of-bounds path for 2–3 yards. The gain is not trimmed here, so
                        ' yardline moves by the full Runyards.
                        If obroll <= 3 Then
                            If vposssb.Visible = True Then
                                yardline = yardline + Runyards
                            Else
                                yardline = yardline - Runyards
                            End If
                            If unipenalty > 2 And unipenalty < 8 And Time = "0:15" Then unipenalty = 70
                            ' Out of bounds, a defender-hurt result (2) becomes 8 when the
                            ' defending side's no-injury flag is 1. In this table 8 is an ordinary
                            ' out-of-bounds play.
                            If (vNoinjury = 1 And hposssb.Visible = True Or hNoinjury = 1 And vposssb.Visible = True) And unipenalty = 2 Then unipenalty = 8 'FULL OFF DISALLOWS TACKLE BROKEN OPP
                            ' Same out-of-bounds table as the 1-yard case: 0–2 and 7 or more are
                            ' plain plays, 3–6 are flags.
                            Select Case unipenalty
                                Case 0, 1, 2, 7 To 105
                                    Select Case playcall
                                        Case 1
                                            soundrunningwhistle()
                                            pbp.Text = "...and he's forced out of bounds after gaining " & Runyards & " yards."
                                        Case 2
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = "...and he's hit hard and knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 3
                                            soundrunningwhistle()
                                            pbp.Text = "He's out of bounds after gaining " & Runyards & " yards."
                                        Case 4
                                            soundrunningwhistle()
                                            pbp.Text = "...and he's out of bounds after gaining " & Runyards & " yards."
                                        Case 5
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = "He stiff-arms a man, but gets knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 6
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = "...and he's wrapped up and shoved out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 7
                                            soundrunningwhistle()
                                            pbp.Text = "...and he steps out of bounds after gaining " & Runyards & " yards."
                                        Case 8
                                            soundrunningwhistle()
                                            pbp.Text = "He spins and gets forced out of bounds after gaining " & Runyards & " yards."
                                        Case 9
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = "He can't find a hole and is knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 10
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = "He fights forward and is knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    If stopclockonob = 1 Then clock_is_stopped = True
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty = 1 Then
                                        runner_is_hurt = True
                                    ElseIf unipenalty = 2 Then
                                        defender_is_hurt = True
                                    Else
                                        check1Dor4D = True
                                    End If
                                Case Else
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    Select Case playcall
                                        Case 1
                                            soundtackle()
                                            pbp.Text = "...and he's knocked out of bounds after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 2
                                            soundtackle()
                                            pbp.Text = "...and he's hit hard and knocked out of bounds after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 3
                                            soundtackle()
                                            pbp.Text = "He's knocked out of bounds after gaining " & Runyards & " yards...  There is a flag on the play."
                                        Case 4
                                            soundrunningwhistle()
                                            pbp.Text = "...and he's out of bounds after gaining " & Runyards & " yards...  There is a penalty flag."
                                        Case 5
                                            soundtackle()
                                            pbp.Text = "He stiff-arms a man, but gets knocked out of bounds after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 6
                                            soundtackle()
                                            pbp.Text = "...and he's wrapped up and shoved out of bounds after gaining " & Runyards & " yards...  There is a flag on the play."
                                        Case 7
                                            soundtackle()
                                            pbp.Text = "...and he's knocked out of bounds after gaining " & Runyards & " yards...  There is a penalty flag on the play..."
                                        Case 8
                                            soundtackle()
                                            pbp.Text = "He spins and gets knocked out of bounds after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 9
                                            soundtackle()
                                            pbp.Text = "He can't find a hole and is knocked out of bounds after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 10
                                            soundtackle()
                                            pbp.Text = "He fights forward and is knocked out of bounds after gaining " & Runyards & " yards...  There is a flag down."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    If stopclockonob = 1 Then clock_is_stopped = True
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty > 4 Then
                                        hold_offense = True
                                    Else
                                        personal_foul = True
                                    End If
                            End Select
                        Else
                            If vposssb.Visible = True Then
                                yardline = yardline + Runyards
                            Else
                                yardline = yardline - Runyards
                            End If
                            'Addition 1: Automatically run earlier
                            If Runtype.SelectedIndex = 3 Then playcall = -1
                            If unipenalty > 2 And unipenalty < 8 And Time = "0:15" Then unipenalty = 70
                            ' Same in-field table as the 1-yard case; the −1 variant gives fixed
                            ' text for Runtype index 3.
                            Select Case unipenalty
                                Case 0, 1, 2, 10 To 105
                                    awardRunTackle()
                                    soundtackle()
                                    Select Case playcall
                                        Case -1
                                            pbp.Text = "...and he picks up 2 yards on the run."
                                        Case 1
                                            pbp.Text = "...and he's tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 2
                                            pbp.Text = "...and he's hit hard " & tackleris & "and dropped after gaining " & Runyards & " yards."
                                        Case 3
                                            pbp.Text = "He's tripped up and taken down " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 4
                                            pbp.Text = "...and he's dropped " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 5
                                            pbp.Text = "He's tackled " & tackleris & "after a gain of " & Runyards & " yards."
                                        Case 6
                                            pbp.Text = "He fights forward and gains " & Runyards & " yards."
                                        Case 7
                                            pbp.Text = "...and he's tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 8
                                            pbp.Text = "He gets tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 9
                                            pbp.Text = "He spins off a man and is tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 10
                                            pbp.Text = "He makes a cut, and is dropped " & tackleris & "after gaining " & Runyards & " yards."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    ' Results 1 and 2 in the field also set injuryTOpenalty;
                                    ' otherwise the play ends through check1Dor4D.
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
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    soundtackle()
                                    Select Case playcall
                                        Case -1
                                            pbp.Text = "...and he picks up 2 yards on the run...  There is a penalty flag on the play."
                                        Case 1
                                            pbp.Text = "...and he's tackled after gaining " & Runyards & " yards...  A flag is down."
                                        Case 2
                                            pbp.Text = "...and he's hit hard and dropped after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 3
                                            pbp.Text = "He's tripped up and taken down after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 4
                                            pbp.Text = "...and he's dropped after gaining " & Runyards & " yards...  There is a penalty flag down."
                                        Case 5
                                            pbp.Text = "He's tackled after a gain of " & Runyards & " yards...  There is a penalty flag on the play."
                                        Case 6
                                            pbp.Text = "He fights forward and gains " & Runyards & " yards...  There is a flag down."
                                        Case 7
                                            pbp.Text = "...and he's tackled after gaining " & Runyards & " yards...  There is a penalty on the play."
                                        Case 8
                                            pbp.Text = "He gets tackled after gaining " & Runyards & " yards...  There is a penalty flag down."
                                        Case 9
                                            pbp.Text = "He spins off a man and is tackled after gaining " & Runyards & " yards...  A flag is down."
                                        Case Else
                                            pbp.Text = "He makes a cut, and is dropped after gaining " & Runyards & " yards...  A flag is down."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty > 4 Then
                                        hold_offense = True
                                    Else
                                        personal_foul = True
                                    End If
                                ' Fumble after a 2–3 yard gain, resolved as in the 1-yard case: 8
                                ' lost, others kept, yardline already advanced.
                                Case Else
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    Dim fumb3 As Integer
                                    fumb3 = Dice.Next(1, 3)
                                    If fumb3 = 1 Then
                                        pickupchance = True
                                    Else
                                        pickupchance = False
                                    End If
                                    soundfumble()
                                    If pickupchance = True Then
                                        Select Case playcall
                                            Case 1
                                                pbp.Text = "He's hit, and the ball comes OUT!  FUMBLE!"
                                            Case 2
                                                pbp.Text = "He's STRIPPED of the football!  FUMBLE!"
                                            Case 3
                                                pbp.Text = "He LOSES the football!  FUMBLE!"
                                            Case 4
                                                pbp.Text = "...and he FUMBLES the football!  It's bouncing free on the turf!"
                                            Case 5
                                                pbp.Text = "He's hit and the ball comes OUT!  FUMBLE!"
                                            Case 6
                                                pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!"
                                            Case 7
                                                pbp.Text = "...and he LOST the football!  It's on the ground!  FUMBLE!"
                                            Case 8
                                                pbp.Text = "He slips and FUMBLES the football!  It's bouncing loose!"
                                            Case 9
                                                pbp.Text = "He's hit and FUMBLES the football!  It's bouncing free!"
                                            Case Else
                                                pbp.Text = "He's hit and the ball pops free!  FUMBLE!"
                                        End Select
                                    Else
                                        Select Case playcall
                                            Case 1
                                                pbp.Text = "He's hit, and the ball comes OUT!  FUMBLE!  Who has it???"
                                            Case 2
                                                pbp.Text = "He's STRIPPED of the football!  FUMBLE!  Who has it???"
                                            Case 3
                                                pbp.Text = "He LOSES the football!  FUMBLE!  Who has it???"
                                            Case 4
                                                pbp.Text = "...and he FUMBLES the football!  There's a big pile-up!  Who has it???"
                                            Case 5
                                                pbp.Text = "He's hit and the ball comes OUT!  FUMBLE!  Who has it???"
                                            Case 6
                                                pbp.Text = "...and he's STRIPPED of the football!  FUMBLE!  Who has it???"
                                            Case 7
                                                pbp.Text = "...and he LOST the football!  It's on the ground!  FUMBLE!  Who has it???"
                                            Case 8
                                                pbp.Text = "He slips and FUMBLES the football!  There's a big pile-up... Who has it???"
                                            Case 9
                                                pbp.Text = "He's hit and FUMBLES the football!  Players are piling up... Who has it??? "
                                            Case Else
                                                pbp.Text = "He's hit and the ball pops free!  FUMBLE!  Who fell on top of it???"
                                        End Select
                                    End If
                                    pbp.Refresh()
                                    Conversionfailure()
                                    Yardlinetoballon()
                                    pbp.Refresh()
                                    If unipenalty = 8 Then
                                        run_fum_lost = True
                                        Fumblecheck = 1
                                    Else
                                        run_fum_retained = True
                                    End If
                            End Select
                        End If
                    End If
                ' 4–9 yard gains use the same structure. blockinfo is rephrased as a good block,
                ' and the in-field path has no −1 variant.
                Case 4 To 9
                    If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    If vposssb.Visible = True And yardline + Runyards >= 100 Or hposssb.Visible = True And yardline - Runyards <= 0 Then
                        Scoreconv()
                        Soundscore()
                        If blockinfo.Length > 2 Then
                            pbp.Text = "...and he is INTO the end zone!  TOUCHDOWN " & ballcarrier & "!  He got a great block from " & DFG & "!"
                        Else
                            pbp.Text = "...and he is INTO the end zone!  TOUCHDOWN " & ballcarrier & "!"
                        End If
                        pbp.Refresh()
                        If vposssb.Visible = True And vocontrol = True Then
                            Timer3.Interval = speeed * 2
                        ElseIf hposssb.Visible = True And hocontrol = True Then
                            Timer3.Interval = speeed * 2
                        Else
                            If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                        End If
                        'END OF EASY AUTO
                        xpallow = 1
                        If vposssb.Visible = True Then
                            vscore = vscore + 6
                            Vtdsb()
                            vscoresb.Text = vscore
                            vscoresb.Refresh()
                            Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                        Else
                            hscore = hscore + 6
                            Htdsb()
                            hscoresb.Text = hscore
                            hscoresb.Refresh()
                            Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards and a touchdown (vs " & Dchoice & ")")
                        End If
                        Gamesummary.Refresh()
                        If Summary.Text = "---------------------------------------------------------------------------" Then Else Summary.AppendText(Environment.NewLine & "----------")
                        Timeforsum()
                        If vposssb.Visible = True Then
                            Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & vraw(27).ToString.PadRight(4, CChar(" ")) & " " & (vscore.ToString & "-" & hscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " " & Runyards & " yd Run")
                            'VI PAT FRÅS DEN ANDRA SIDAN
                            yardline = 100 - CInt(TeamSelect.PATBOX.SelectedItem)
                            BallOn = CInt(TeamSelect.PATBOX.SelectedItem)
                            ballOnsb.Text = "2"
                        Else
                            Summary.AppendText(Environment.NewLine & [qtr].ToString & "Q " & timetosumm.PadLeft(5, "0"c) & "  " & hraw(27).ToString.PadRight(4, CChar(" ")) & " " & (hscore.ToString & "-" & vscore.ToString).ToString.PadRight(7, CChar(" ")) & ballcarrier & " " & Runyards & " yd Run")
                            'VI PAT FRÅS DEN ANDRA SIDAN
                            yardline = CInt(TeamSelect.PATBOX.SelectedItem)
                            BallOn = CInt(TeamSelect.PATBOX.SelectedItem)
                            ballOnsb.Text = "2"
                        End If
                        RunstatsUPDATE()
                        Clock()
                        postTD = True
                    Else
                        ' In this branch a blocker can only come from a successful block, because
                        ' a missed one leaves the run at 0 or below. The text is therefore
                        ' rewritten as a nice block.
                        If blockinfo.Length > 2 Then blockinfo = DFG & " throws a nice block for " & ballcarrier & "! "
                        Obroller()
                        Dim rand5 As Integer = Dice.Next(1, 101)
                        ' Same stacked penalty set-up as the shorter gains.
                        Dim PI As Decimal = CDec(vraw(464)) / 2
                        Dim PII As Decimal = CDec(hraw(464)) / 2
                        PII = PI + PII
                        If rand5 <= PI And TeamSelect.PenaltyBOX.Text = "ON" Then
                            If vposssb.Visible = True Then
                                unipenalty = 5
                            Else
                                unipenalty = 3
                            End If
                        ElseIf rand5 <= PII And TeamSelect.PenaltyBOX.Text = "ON" Then
                            If vposssb.Visible = False Then
                                unipenalty = 5
                            Else
                                unipenalty = 3
                            End If
                        Else
                            'TO MATCH KNEES
                            If vposssb.Visible = True Then
                                unipenalty = Dice.Next(1, 101) + vNoinjury
                                If unipenalty = 2 And hNoinjury = 1 Then unipenalty = 11
                            Else
                                unipenalty = Dice.Next(1, 101) + hNoinjury
                                If unipenalty = 2 And vNoinjury = 1 Then unipenalty = 11
                            End If
                            If unipenalty = 5 Or unipenalty = 6 Or unipenalty = 3 Or unipenalty = 4 Then unipenalty = 11
                        End If
                        If Distance = -1 And (unipenalty = 5 Or unipenalty = 6) And [Down] > 2 Then unipenalty = 11
                        If Runyards < Distance And (unipenalty = 5 Or unipenalty = 6) And [Down] > 2 Then unipenalty = 11
                        If unipenalty > 2 And unipenalty < 7 And Time = "0:15" Then unipenalty = 70
                        If (weathernumber > 5 Or weathernumber < -5) And hiFumble = True And unipenalty = 90 Then unipenalty = Dice.Next(8, 11) 'EXTENDS FUMBLE OPP TO 8,9,10
                        ' Out-of-bounds path for 4–9 yards; the full gain is kept.
                        If obroll <= 3 Then
                            If vposssb.Visible = True Then
                                yardline = yardline + Runyards
                            Else
                                yardline = yardline - Runyards
                            End If
                            ' 0–2 and 7 or more are plain out-of-bounds plays, and only some
                            ' variants credit a tackler. 3–6 give the flag texts.
                            Select Case unipenalty
                                Case 0, 1, 2, 7 To 105
                                    Select Case playcall
                                        Case 1
                                            soundrunningwhistle()
                                            pbp.Text = blockinfo & "He makes a nice move, and he's forced out of bounds after gaining " & Runyards & " yards."
                                        Case 2
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = blockinfo & "He makes a nice cut, and he's hit hard " & tackleris & "and knocked out of bounds after gaining " & Runyards & " yards."
                                        Case 3
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = blockinfo & "He fights through a tackle, and is knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 4
                                            soundtackle()
                                            pbp.Text = blockinfo & "He makes a man miss, and he's out of bounds after gaining " & Runyards & " yards."
                                        Case 5
                                            soundtackle()
                                            pbp.Text = blockinfo & "He stiff-arms a man, then gets forced out of bounds after gaining " & Runyards & " yards."
                                        Case 6
                                            soundtackle()
                                            pbp.Text = blockinfo & "He jukes through traffic, and he steps out of bounds after gaining " & Runyards & " yards."
                                        Case 7
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = blockinfo & "He fights for space, and he's knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 8
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = blockinfo & "He spins into space, and gets knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 9
                                            soundtackle()
                                            pbp.Text = blockinfo & "He finds a bit of a hole, and is forced out of bounds after gaining " & Runyards & " yards."
                                        Case 10
                                            awardRunTackle()
                                            soundtackle()
                                            pbp.Text = blockinfo & "He runs hard through space, and is knocked out of bounds " & tackleris & "after gaining " & Runyards & " yards."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    If stopclockonob = 1 Then clock_is_stopped = True
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty = 1 Then
                                        runner_is_hurt = True
                                    ElseIf unipenalty = 2 Then
                                        defender_is_hurt = True
                                    Else
                                        check1Dor4D = True
                                    End If
                                Case Else
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    soundtackle()
                                    Select Case playcall
                                        Case 1
                                            pbp.Text = blockinfo & "He makes a nice move, and he's knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 2
                                            pbp.Text = blockinfo & "He makes a cut, and he's hit hard and knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 3
                                            pbp.Text = blockinfo & "He fights through a tackle, and is knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 4
                                            pbp.Text = blockinfo & "He makes a man miss, and he's knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 5
                                            pbp.Text = blockinfo & "He stiff-arms a man, then gets knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 6
                                            pbp.Text = blockinfo & "He jukes through traffic, and he's wrapped up and shoved out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 7
                                            pbp.Text = blockinfo & "He fights into space, and he's knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 8
                                            pbp.Text = blockinfo & "He spins into space, and gets knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 9
                                            pbp.Text = blockinfo & "He finds a bit of a hole, and is knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                        Case 10
                                            pbp.Text = blockinfo & "He runs hard through space, and is knocked out of bounds after gaining " & Runyards & " yards... There is a flag down."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    If stopclockonob = 1 Then clock_is_stopped = True
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty > 4 Then
                                        hold_offense = True
                                    Else
                                        personal_foul = True
                                    End If
                            End Select
                        Else
                            ' In-field path for 4–9 yards. playcall is not overwritten for Runtype
                            ' index 3 here, so every index uses the ten variants.
                            If vposssb.Visible = True Then
                                yardline = yardline + Runyards
                            Else
                                yardline = yardline - Runyards
                            End If
                            ' Tackles are 0–2 and 10 or more, flags 3–6, and fumbles 7–9, as in
                            ' the shorter gains.
                            Select Case unipenalty
                                Case 0, 1, 2, 10 To 105
                                    awardRunTackle()
                                    soundtackle()
                                    Select Case playcall
                                        Case 1
                                            pbp.Text = blockinfo & "He makes a nice cut, and he's tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 2
                                            pbp.Text = blockinfo & "He fights through a tackle, then gets dropped " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 3
                                            pbp.Text = blockinfo & "He makes a man miss, then gets taken down " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 4
                                            pbp.Text = blockinfo & "He stiff-arms a man, then gets dropped " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 5
                                            pbp.Text = blockinfo & "He jukes through traffic, and is tackled " & tackleris & "after a gain of " & Runyards & " yards."
                                        Case 6
                                            pbp.Text = blockinfo & "He puts his shoulder down, fights forward and gains " & Runyards & " yards."
                                        Case 7
                                            pbp.Text = blockinfo & "He spins into space, and he's tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 8
                                            pbp.Text = blockinfo & "He runs hard for space, then gets tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 9
                                            pbp.Text = blockinfo & "He spins off a man, and is tackled " & tackleris & "after gaining " & Runyards & " yards."
                                        Case 10
                                            pbp.Text = blockinfo & "He makes a cut, and is dropped " & tackleris & "after gaining " & Runyards & " yards."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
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
                                    soundtackle()
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    Select Case playcall
                                        Case 1
                                            pbp.Text = blockinfo & "He makes a nice cut, and he's tackled after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 2
                                            pbp.Text = blockinfo & "He fights through a tackle, then gets dropped after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 3
                                            pbp.Text = blockinfo & "He makes a man miss, then gets taken down after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 4
                                            pbp.Text = blockinfo & "He stiff-arms a man, then gets dropped after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 5
                                            pbp.Text = blockinfo & "He jukes through traffic, and is tackled after a gain of " & Runyards & " yards...  There is a flag down."
                                        Case 6
                                            pbp.Text = blockinfo & "He puts his shoulder down, fights forward and gains " & Runyards & " yards...  There is a flag down."
                                        Case 7
                                            pbp.Text = blockinfo & "He spins into space, and he's tackled after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 8
                                            pbp.Text = blockinfo & "He runs hard through space, then gets tackled after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 9
                                            pbp.Text = blockinfo & "He spins off a man and gets tackled after gaining " & Runyards & " yards...  There is a flag down."
                                        Case 10
                                            pbp.Text = blockinfo & "He makes a cut, and is dropped after gaining " & Runyards & " yards...  There is a flag down."
                                    End Select
                                    pbp.Refresh()
                                    RunstatsUPDATE()
                                    Yardlinetoballon()
                                    Clock()
                                    Gamesummary.AppendText(Environment.NewLine & [Down] & " " & "&" & " " & Distancesb.Text & YLspace & "@ " & priorside & " " & prioryardline & " " & ballcarrier & " " & runORscramble & " for " & Runyards & " yards (vs " & Dchoice & ")")
                                    Gamesummary.Refresh()
                                    If unipenalty > 4 Then
                                        hold_offense = True
                                    Else
                                        personal_foul = True
                                    End If
                                Case Else
                                    If speeed = 1990 Then Timer3.Interval = speeed * 3 Else Timer3.Interval = speeed * 4
                                    Dim fumb3 As Integer
                                    fumb3 = Dice.Next(1, 3)
                                    If fumb3 = 1 Then
                                        pickupchance = True
                                    Else
                                        pickupchance = False
                                    End If
                                    soundfumble()
                                    If pickupchance = True Then
                                        Select Case playcall
                                            Case 1
                                                pbp.Text = blockinfo & "He makes a nice cut, gets hit, and the ball comes OUT!  FUMBLE!"
                                            Case 2
                                                pbp.Text = blockinfo & "He makes a nice move, but is STRIPPED of the football!  FUMBLE!"
                                            Case 3
                                                pbp.Text = blockinfo & "He fights hard for some yardage, but LOST the football!  FUMBLE!"
                                            Case 4
                                                pbp.Text = blockinfo & "He makes a man miss, then FUMBLES the football!  It's bouncing free!"
                                            Case 5
                                                pbp.Text = blockinfo & "He breaks one tackle, takes a BIG hit and the ball comes OUT!  FUMBLE!"
                                            Case 6
                                                pbp.Text = blockinfo & "He jukes through traffic, but gets STRIPPED of the football!  FUMBLE!"
                                            Case 7
                                                pbp.Text = blockinfo & "He cuts into space, but LOST the football!  It's on the ground!  FUMBLE!"
                                            Case 8
                                                pbp.Text = blockinfo & "He cuts back, slips, and FUMBLES the football!  It's loose on the turf!"
                                            Case 9
                                                pbp.Text = blockinfo & "He stiff-arms a man, but gets STRIPPED of the football!  FUMBLE!"
                                            Case 10 To 11
                                                pbp.Text = blockinfo & "He makes a nice run, gets hit, and the ball pops free!  FUMBLE!"
                                        End Select
                                    Else
                                        Select Case playcall
                                            Case 1
                                                pbp.Text = blockinfo & "He makes a nice cut, gets hit, and the ball comes OUT!  FUMBLE!  Who has it???"
                                            Case 2
                                                pbp.Text = blockinfo & "He makes a nice move, but is STRIPPED of the football!  FUMBLE!  Who has it???"
                                            Case 3
                                                pbp.Text = blockinfo & "He fights hard for some yardage, but LOST the football!  FUMBLE!  Who has it???"
                                            Case 4
                                                pbp.Text = blockinfo & "He makes a man miss, then FUMBLES the football!  There's a big pile-up!  Who has it???"
                                            Case 5
                                                pbp.Text = blockinfo & "He breaks one tackle, takes a BIG hit and the ball comes OUT!  FUMBLE!  Who has it???"
                                            Case 6
                                                pbp.Text = blockinfo & "He jukes through traffic, but gets STRIPPED of the football!  FUMBLE!  Who has it???"
                                            Case 7
                                                pbp.Text = blockinfo & "He cuts into space, but LOST the football!  It's on the ground!  FUMBLE!  Who has it???"
                                            Case 8
                                                pbp.Text = blockinfo & "He cuts back, slips, and FUMBLES the football!  There's a big pile-up... Who has it???"
                                            Case 9
                                                pbp.Text = blockinfo & "He stiff-arms a man, but gets STRIPPED of the football!  Players are piling up... Who has it??? "
                                            Case 10 To 11
                                                pbp.Text = blockinfo & "He makes a nice run, gets hit, and the ball pops free!  FUMBLE!  Who fell on top of it???"
                                        End Select
                                    End If
                                    pbp.Refresh()
                                    Conversionfailure()
                                    Yardlinetoballon()
                                    pbp.Refresh()
                                    ' 8 is the lost fumble, with Fumblecheck set; 7 and 9 are
                                    ' kept.
                                    If unipenalty = 8 Then
                                        run_fum_lost = True
                                        Fumblecheck = 1
                                    Else
                                        run_fum_retained = True
                                    End If
                            End Select
                        End If
                    End If
                ' Gains of 10 or more. This branch writes only commentary, timer values and the
                ' runtier flags. It does not move yardline, change the score, update stats or
                ' write a log line, and has no touchdown test of its own.
                Case Else
                    ' The opening pause of speeed × 2 is replaced after the commentary by the
                    ' usual 2.5 / 3 multipliers.
                    Timer3.Interval = speeed * 2
                    ' blockinfo can be set here only by a successful block, so it is rewritten as
                    ' a huge block.
                    If blockinfo.Length > 2 Then blockinfo = DFG & " throws a HUGE block for " & ballcarrier & "! "
                    ' With 1–5 yards to go, every long run is described as a first down and more.
                    ' A Distance of 0, −1 or above 5 keeps the rolled variant.
                    If Distance > 0 And Distance < 6 Then playcall = -1
                    Soundreaction()
                    Select Case playcall
                        Case -1
                            pbp.Text = blockinfo & "He has the first down and more!"
                        Case 1
                            ' runnerStyle chooses the wording for variants 1, 3, 4 and 6. Any
                            ' other style string, including an empty one, uses the Case Else text.
                            Select Case runnerStyle
                                Case "Agile"
                                    pbp.Text = blockinfo & "He cuts and finds a hole!"
                                Case "Power"
                                    pbp.Text = blockinfo & "He takes a hit but keeps going!"
                                Case "Speed"
                                    pbp.Text = blockinfo & "He takes off into a hole!"
                                Case Else
                                    pbp.Text = blockinfo & "He makes a nice cut and has room to run!"
                            End Select
                        Case 2
                            ' Variant 2 builds its own sentence around DFG when a block decided
                            ' the play, instead of putting blockinfo in front.
                            If blockinfo.Length > 2 Then
                                pbp.Text = DFG & " throws a nice block for " & ballcarrier & ", who finds space!"
                            Else
                                pbp.Text = "He gets a couple of blocks and finds space!"
                            End If
                        Case 3
                            Select Case runnerStyle
                                Case "Agile"
                                    pbp.Text = blockinfo & "He spins and finds a hole!"
                                Case "Power"
                                    pbp.Text = blockinfo & "He fights for some good yards, then breaks free!"
                                Case "Speed"
                                    pbp.Text = blockinfo & "He burst through a gap!"
                                Case Else
                                    pbp.Text = blockinfo & "He runs hard for some good yards, then breaks free!"
                            End Select
                        Case 4
                            Select Case runnerStyle
                                Case "Agile"
                                    pbp.Text = blockinfo & "He makes one man miss, then another!"
                                Case "Power"
                                    pbp.Text = blockinfo & "He breaks one tackle, then another!"
                                Case "Speed"
                                    pbp.Text = blockinfo & "He makes one man miss, then another!"
                                Case Else
                                    pbp.Text = blockinfo & "He makes one man miss, then another!"
                            End Select
                        Case 5
                            pbp.Text = blockinfo & "He breaks a tackle!"
                        Case 6
                            Select Case runnerStyle
                                Case "Agile"
                                    pbp.Text = blockinfo & "He jukes through traffic--he found a hole!"
                                Case "Power"
                                    pbp.Text = blockinfo & "He shakes a tackler and finds space!"
                                Case "Speed"
                                    pbp.Text = blockinfo & "He outruns the tackler, into space!"
                                Case Else
                                    pbp.Text = blockinfo & "He jukes through traffic--he found a hole!"
                            End Select
                        Case 7
                            pbp.Text = blockinfo & "He bursts into space!"
                        Case 8
                            pbp.Text = blockinfo & "He cuts back and makes another nice move!"
                        Case 9
                            pbp.Text = blockinfo & "He stiff-arms a man, then gets free!"
                        Case 10 To 11
                            pbp.Text = blockinfo & "He finds a seam!"
                    End Select
                    pbp.Refresh()
                    ' Set after the commentary refresh, replacing the speeed × 2 set at the start
                    ' of this branch.
                    If speeed = 1990 Then Timer3.Interval = speeed * 2.5 Else Timer3.Interval = speeed * 3
                    ' The tiers are cumulative: up to 25 yards sets runtier1, 26–50 sets tiers 1
                    ' and 2, and 51 or more sets all three. They are only raised here, never
                    ' cleared.
                    Select Case Runyards
                        Case 7 To 25
                            runtier1 = True
                        Case 26 To 50
                            runtier1 = True
                            runtier2 = True
                        Case Else
                            runtier1 = True
                            runtier2 = True
                            runtier3 = True
                    End Select
            End Select
        End If

    End Sub

End Class
