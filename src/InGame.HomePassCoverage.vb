' Chooses which player from the visiting side's roster, held in the vraw array, is credited with
' defending a home pass, and derives intskillpoints for that player. Hpassdefended keeps a running
' total of per-slot weights built from ratings, injury flags and bonus id lists, and stores each
' slot's cumulative threshold in vrcsk. It then draws a roll from Dice and scans for the first
' slot whose threshold reaches that roll. Which groups of slots take part depends on
' Passtype.SelectedIndex and, for some pass types, on defenseeffect. The chosen id is left in the
' shared field intid, and its rating goes to intskillpoints, which is then shifted by comparing
' entry 514 of vraw and hraw.
Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Reads Passtype, defenseeffect, the injury flags, the vDB/vLB/vDL values ending in i, vraw,
    ''' hraw and Dice, and writes xtest, intid and intskillpoints. Each of the six branches below
    ''' repeats one pattern over a different set of slots: weigh, roll, scan. A change to the
    ''' weighting rule has to be copied into every copy, or pass types will weigh players
    ''' differently.
    ''' </summary>
    Public Sub Hpassdefended()

        ' Running total of weights. It starts at 1 so that each threshold, stored as cskvr - 1,
        ' equals the sum of the weights up to that slot. For example, a first slot rated 80 makes
        ' cskvr 16, and its threshold is 15, that slot's weight alone.
        Dim cskvr As Integer = 1
        ' Holds the roll. It is compared with the thresholds in vrcsk and redrawn every time the
        ' scan wraps past the last slot of its branch.
        Dim cskvrf As Integer = 0
        ' xtest is a shared field that is reset at the start of every call. Nothing else in this
        ' method reads it.
        xtest = 0
        ' Index of the slot under test. It also selects which vraw id the Select Case blocks read,
        ' so it must follow the same order in which the thresholds were stored.
        Dim cskvrpos As Integer = 0

        ' Cumulative thresholds for up to 18 slots: indexes 0 to 5 hold the vDB slots, 6 to 11 the
        ' vLB slots and 12 to 17 the vDL slots. A branch that weighs fewer groups leaves the
        ' higher entries at 0, and its scan wraps before it reaches them.
        Dim vrcsk(17) As Integer

        ' Pass types 0 and 2 weigh only the six vDB slots, so the pick can only be one of the ids
        ' at 268, 277, 286, 295, 304 or 313 of vraw.
        If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 2 Then

            'team select
            'Auto Team Selection
            cskvrpos = 0

            ' Weight rule for every slot. An injured slot adds nothing. A slot whose vDB1i exceeds
            ' 1 adds a flat 10. Otherwise the slot adds its rating minus 65, plus 10 when its id
            ' is in the bonus list. For example, rating 80 with a bonus match adds 15 + 10 = 25.
            If vDB1injured = False Then
                ' When this value is above 1, the rating and the bonus list are not read at all,
                ' and the slot weighs 10 whatever its rating.
                If vDB1i > 1 Then
                    cskvr += 10
                Else
                    ' vraw(269) is the rating stored one entry after the id in vraw(268). CInt
                    ' raises an exception if that text is not numeric. A rating of exactly 65
                    ' gives the slot zero weight.
                    cskvr = cskvr + CInt(vraw(269)) - 65
                    ' Bonus check against vraw(423) to vraw(426). A match on any of them adds a
                    ' single extra 10, because the four comparisons form one Or test.
                    If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                ' Stores the cumulative total, not the slot's own weight. This is what lets the
                ' scan stop at the first slot whose threshold reaches the roll.
                vrcsk(0) = cskvr - 1
            Else
                ' An injured slot gets threshold 0, which a roll drawn with lower bound 1 cannot
                ' reach. cskvr is left unchanged, so the following slots keep their places in the
                ' range.
                vrcsk(0) = 0
            End If
            ' Second vDB slot: id vraw(277), rating vraw(278). The vDB fields are nine entries
            ' apart in vraw, with the rating always one past the id.
            If vDB2injured = False Then
                If vDB2i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(278)) - 65
                    If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                ' This threshold includes slot 0's weight. For example, weights 15 and 20 give
                ' thresholds 15 and 35.
                vrcsk(1) = cskvr - 1
            Else
                ' An injured second slot leaves a 0 between its neighbours' thresholds, and the
                ' scan simply passes over it.
                vrcsk(1) = 0
            End If
            ' Third vDB slot, read from vraw(286) and vraw(287) with the same rule.
            If vDB3injured = False Then
                If vDB3i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(287)) - 65
                    If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(2) = cskvr - 1
            Else
                vrcsk(2) = 0
            End If
            ' Fourth vDB slot, read from vraw(295) and vraw(296).
            If vDB4injured = False Then
                If vDB4i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(296)) - 65
                    If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(3) = cskvr - 1
            Else
                vrcsk(3) = 0
            End If
            ' Fifth vDB slot, read from vraw(304) and vraw(305).
            If vDB5injured = False Then
                If vDB5i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(305)) - 65
                    If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(4) = cskvr - 1
            Else
                vrcsk(4) = 0
            End If
            ' Sixth vDB slot, read from vraw(313) and vraw(314). After it, cskvr holds the
            ' complete total for this branch.
            If vDB6injured = False Then
                If vDB6i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(314)) - 65
                    If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(5) = cskvr - 1
            Else
                vrcsk(5) = 0
            End If
            ' The roll is drawn only after all six weights are summed, because drawing earlier
            ' would leave out the slots added later. The largest stored threshold is cskvr - 1, in
            ' line with the upper bound passed here.
            cskvrf = Dice.Next(1, cskvr)
            ' Clearing intid makes the loop start, and ensures that a value left from an earlier
            ' call is never taken as this call's pick.
            intid = ""
            ' The loop needs cskvr above 1, which means some positive weight was added. When every
            ' slot is injured or weighs nothing, the loop is skipped and intid stays empty.
            While intid = "" AndAlso cskvr > 1
                ' Worked trace: thresholds 15, 0 and 35 for slots 0 to 2 with roll 20. Slot 0
                ' fails (15 < 20), injured slot 1 fails (0 < 20), and slot 2 succeeds, so intid
                ' becomes vraw(286).
                If cskvrf <= vrcsk(cskvrpos) Then
                    ' Maps the slot index back to the id held in vraw. The case order must match
                    ' the order in which the thresholds were filled above.
                    Select Case cskvrpos
                        Case 0
                            intid = vraw(268)

                        Case 1
                            intid = vraw(277)

                        Case 2
                            intid = vraw(286)

                        Case 3
                            intid = vraw(295)

                        Case 4
                            intid = vraw(304)

                        Case 5
                            intid = vraw(313)

                    End Select
                    ' A slot can reach the roll and still hold an empty id. The scan then moves on
                    ' instead of ending without a pick.
                    If intid = "" Then
                        cskvrpos += 1
                        ' After the sixth slot, the scan restarts at 0 with a fresh roll, so a
                        ' roll that led only to empty ids gets replaced.
                        If cskvrpos > 5 Then
                            cskvrpos = 0
                            cskvrf = Dice.Next(1, cskvr)

                        End If
                    End If
                Else
                    ' The threshold is below the roll, so the pick lies further up the range and
                    ' the next slot is tried.
                    cskvrpos += 1
                    ' The wrap bound 5 matches the six slots weighed in this branch. It must
                    ' change together with the number of slots, or vrcsk entries that were never
                    ' filled would be tested.
                    If cskvrpos > 5 Then
                        cskvrpos = 0
                        cskvrf = Dice.Next(1, cskvr)

                    End If
                End If
            End While

            'Auto Team Selection End

        ElseIf Passtype.SelectedIndex = 9 Or Passtype.SelectedIndex = 8 Or Passtype.SelectedIndex = 7 Or Passtype.SelectedIndex = 6 Then
            ' Pass types 6 to 9 add the six vLB slots only when defenseeffect is 6. Otherwise they
            ' weigh the vDB slots alone, like types 0 and 2.
            If defenseeffect = 6 Then

                'team select
                'Auto Team Selection
                cskvrpos = 0

                ' vDB slots are weighed first, so they take the low part of the range, indexes 0
                ' to 5, below every vLB slot.
                If vDB1injured = False Then
                    If vDB1i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(269)) - 65
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(0) = cskvr - 1
                Else
                    vrcsk(0) = 0
                End If
                If vDB2injured = False Then
                    If vDB2i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(278)) - 65
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(1) = cskvr - 1
                Else
                    vrcsk(1) = 0
                End If
                If vDB3injured = False Then
                    If vDB3i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(287)) - 65
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(2) = cskvr - 1
                Else
                    vrcsk(2) = 0
                End If
                If vDB4injured = False Then
                    If vDB4i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(296)) - 65
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(3) = cskvr - 1
                Else
                    vrcsk(3) = 0
                End If
                If vDB5injured = False Then
                    If vDB5i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(305)) - 65
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(4) = cskvr - 1
                Else
                    vrcsk(4) = 0
                End If
                If vDB6injured = False Then
                    If vDB6i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(314)) - 65
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(5) = cskvr - 1
                Else
                    vrcsk(5) = 0
                End If
                ' vLB slots continue the same running total, so their thresholds sit above the
                ' highest vDB threshold. Their bonus list is vraw(427), vraw(428), vraw(429) and
                ' vraw(433).
                If vLB1injured = False Then
                    If vLB1i > 1 Then
                        cskvr += 10
                    Else
                        ' vLB fields are seven entries apart in vraw (322, 329, up to 357), again
                        ' with the rating one past the id.
                        cskvr = cskvr + CInt(vraw(323)) - 65
                        If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    ' Example: if the six vDB slots leave cskvr at 70 and vLB1 adds 12, its
                    ' threshold is 81. Rolls of 70 to 81 then land here, unless an empty id pushes
                    ' the scan past it.
                    vrcsk(6) = cskvr - 1
                Else
                    vrcsk(6) = 0
                End If
                If vLB2injured = False Then
                    If vLB2i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(330)) - 65
                        If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(7) = cskvr - 1
                Else
                    vrcsk(7) = 0
                End If
                ' Third vLB slot, read from vraw(336) and vraw(337).
                If vLB3injured = False Then
                    If vLB3i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(337)) - 65
                        If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(8) = cskvr - 1
                Else
                    vrcsk(8) = 0
                End If
                If vLB4injured = False Then
                    If vLB4i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(344)) - 65
                        If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(9) = cskvr - 1
                Else
                    vrcsk(9) = 0
                End If
                If vLB5injured = False Then
                    If vLB5i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(351)) - 65
                        If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(10) = cskvr - 1
                Else
                    vrcsk(10) = 0
                End If
                ' Last vLB slot. Its threshold is the top of the twelve-slot range.
                If vLB6injured = False Then
                    If vLB6i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(358)) - 65
                        If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(11) = cskvr - 1
                Else
                    vrcsk(11) = 0
                End If


                ' A single roll spans all twelve weighted slots, so strong vDB ratings make a vLB
                ' pick less likely.
                cskvrf = Dice.Next(1, cskvr)
                intid = ""
                ' Same scan as the six-slot case, extended to indexes 0 to 11.
                While intid = "" AndAlso cskvr > 1
                    If cskvrf <= vrcsk(cskvrpos) Then
                        Select Case cskvrpos
                            Case 0
                                intid = vraw(268)

                            Case 1
                                intid = vraw(277)

                            Case 2
                                intid = vraw(286)

                            Case 3
                                intid = vraw(295)

                            Case 4
                                intid = vraw(304)

                            Case 5
                                intid = vraw(313)

                            ' Cases 6 to 11 read the vLB ids, in the same order their thresholds
                            ' were stored.
                            Case 6
                                intid = vraw(322)

                            Case 7
                                intid = vraw(329)

                            Case 8
                                intid = vraw(336)

                            Case 9
                                intid = vraw(343)

                            Case 10
                                intid = vraw(350)

                            Case 11
                                intid = vraw(357)

                        End Select
                        ' An empty vLB id is skipped just like an empty vDB id.
                        If intid = "" Then
                            cskvrpos += 1
                            ' Wraps after index 11, the last vLB slot, and rerolls.
                            If cskvrpos > 11 Then
                                cskvrpos = 0
                                cskvrf = Dice.Next(1, cskvr)

                            End If
                        End If
                    Else
                        cskvrpos += 1
                        If cskvrpos > 11 Then
                            cskvrpos = 0
                            cskvrf = Dice.Next(1, cskvr)

                        End If
                    End If
                End While
                'Auto Team Selection End

            Else
                'team select
                'Auto Team Selection
                cskvrpos = 0

                ' When defenseeffect is not 6, only the vDB slots are weighed, so no vLB id can be
                ' picked for these pass types.
                If vDB1injured = False Then
                    If vDB1i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(269)) - 65
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(0) = cskvr - 1
                Else
                    vrcsk(0) = 0
                End If
                If vDB2injured = False Then
                    If vDB2i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(278)) - 65
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(1) = cskvr - 1
                Else
                    vrcsk(1) = 0
                End If
                If vDB3injured = False Then
                    If vDB3i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(287)) - 65
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(2) = cskvr - 1
                Else
                    vrcsk(2) = 0
                End If
                If vDB4injured = False Then
                    If vDB4i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(296)) - 65
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(3) = cskvr - 1
                Else
                    vrcsk(3) = 0
                End If
                If vDB5injured = False Then
                    If vDB5i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(305)) - 65
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(4) = cskvr - 1
                Else
                    vrcsk(4) = 0
                End If
                If vDB6injured = False Then
                    If vDB6i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(314)) - 65
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(5) = cskvr - 1
                Else
                    vrcsk(5) = 0
                End If
                ' Roll over the six vDB weights only.
                cskvrf = Dice.Next(1, cskvr)
                intid = ""
                While intid = "" AndAlso cskvr > 1
                    If cskvrf <= vrcsk(cskvrpos) Then
                        Select Case cskvrpos
                            Case 0
                                intid = vraw(268)

                            Case 1
                                intid = vraw(277)

                            Case 2
                                intid = vraw(286)

                            Case 3
                                intid = vraw(295)

                            Case 4
                                intid = vraw(304)

                            Case 5
                                intid = vraw(313)

                        End Select
                        If intid = "" Then
                            cskvrpos += 1
                            ' Six-slot wrap bound, matching this branch's weighting.
                            If cskvrpos > 5 Then
                                cskvrpos = 0
                                cskvrf = Dice.Next(1, cskvr)

                            End If
                        End If
                    Else
                        cskvrpos += 1
                        If cskvrpos > 5 Then
                            cskvrpos = 0
                            cskvrf = Dice.Next(1, cskvr)

                        End If
                    End If
                End While
                'Auto Team Selection End


            End If
        ElseIf Passtype.SelectedIndex = 1 Then
            'team select
            'Auto Team Selection
            cskvrpos = 0

            ' Pass type 1 is the only one that weighs all three groups, 18 slots in total,
            ' whatever defenseeffect holds.
            If vDB1injured = False Then
                If vDB1i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(269)) - 65
                    If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(0) = cskvr - 1
            Else
                vrcsk(0) = 0
            End If
            If vDB2injured = False Then
                If vDB2i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(278)) - 65
                    If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(1) = cskvr - 1
            Else
                vrcsk(1) = 0
            End If
            If vDB3injured = False Then
                If vDB3i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(287)) - 65
                    If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(2) = cskvr - 1
            Else
                vrcsk(2) = 0
            End If
            If vDB4injured = False Then
                If vDB4i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(296)) - 65
                    If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(3) = cskvr - 1
            Else
                vrcsk(3) = 0
            End If
            If vDB5injured = False Then
                If vDB5i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(305)) - 65
                    If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(4) = cskvr - 1
            Else
                vrcsk(4) = 0
            End If
            If vDB6injured = False Then
                If vDB6i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(314)) - 65
                    If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(5) = cskvr - 1
            Else
                vrcsk(5) = 0
            End If
            ' vLB weighting here is the same as in the twelve-slot branches, and these thresholds
            ' follow the vDB ones.
            If vLB1injured = False Then
                If vLB1i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(323)) - 65
                    If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(6) = cskvr - 1
            Else
                vrcsk(6) = 0
            End If
            If vLB2injured = False Then
                If vLB2i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(330)) - 65
                    If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(7) = cskvr - 1
            Else
                vrcsk(7) = 0
            End If
            If vLB3injured = False Then
                If vLB3i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(337)) - 65
                    If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(8) = cskvr - 1
            Else
                vrcsk(8) = 0
            End If
            If vLB4injured = False Then
                If vLB4i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(344)) - 65
                    If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(9) = cskvr - 1
            Else
                vrcsk(9) = 0
            End If
            If vLB5injured = False Then
                If vLB5i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(351)) - 65
                    If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(10) = cskvr - 1
            Else
                vrcsk(10) = 0
            End If
            If vLB6injured = False Then
                If vLB6i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(358)) - 65
                    If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(11) = cskvr - 1
            Else
                vrcsk(11) = 0
            End If
            ' vDL slots take indexes 12 to 17 at the top of the range. Their bonus list is
            ' vraw(430) to vraw(432) plus vraw(433), which also appears in the vLB list.
            If vDL1injured = False Then
                If vDL1i > 1 Then
                    cskvr += 10
                Else
                    ' Each vDL rating sits one past its id, and the ids are seven entries apart,
                    ' from 364 to 399.
                    cskvr = cskvr + CInt(vraw(365)) - 65
                    If vraw(364) = vraw(430) Or vraw(364) = vraw(431) Or vraw(364) = vraw(432) Or vraw(364) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                ' Example: a total of 150 before this slot and a rating of 75 give cskvr 160 and
                ' threshold 159.
                vrcsk(12) = cskvr - 1
            Else
                vrcsk(12) = 0
            End If
            If vDL2injured = False Then
                If vDL2i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(372)) - 65
                    If vraw(371) = vraw(430) Or vraw(371) = vraw(431) Or vraw(371) = vraw(432) Or vraw(371) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(13) = cskvr - 1
            Else
                vrcsk(13) = 0
            End If
            If vDL3injured = False Then
                If vDL3i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(379)) - 65
                    If vraw(378) = vraw(430) Or vraw(378) = vraw(431) Or vraw(378) = vraw(432) Or vraw(378) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(14) = cskvr - 1
            Else
                vrcsk(14) = 0
            End If
            If vDL4injured = False Then
                If vDL4i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(386)) - 65
                    If vraw(385) = vraw(430) Or vraw(385) = vraw(431) Or vraw(385) = vraw(432) Or vraw(385) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(15) = cskvr - 1
            Else
                vrcsk(15) = 0
            End If
            If vDL5injured = False Then
                If vDL5i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(393)) - 65
                    If vraw(392) = vraw(430) Or vraw(392) = vraw(431) Or vraw(392) = vraw(432) Or vraw(392) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(16) = cskvr - 1
            Else
                vrcsk(16) = 0
            End If
            ' Last vDL slot. Its threshold equals the final cskvr - 1, the highest value in vrcsk.
            If vDL6injured = False Then
                If vDL6i > 1 Then
                    cskvr += 10
                Else
                    cskvr = cskvr + CInt(vraw(400)) - 65
                    If vraw(399) = vraw(430) Or vraw(399) = vraw(431) Or vraw(399) = vraw(432) Or vraw(399) = vraw(433) Then
                        cskvr += 10
                    End If
                End If
                vrcsk(17) = cskvr - 1
            Else
                vrcsk(17) = 0
            End If
            ' A single roll across all 18 slots. Each group's chance is its share of the final
            ' total.
            cskvrf = Dice.Next(1, cskvr)
            intid = ""
            While intid = "" AndAlso cskvr > 1
                If cskvrf <= vrcsk(cskvrpos) Then
                    ' Cases 12 to 17 add the vDL ids to the mapping.
                    Select Case cskvrpos
                        Case 0
                            intid = vraw(268)

                        Case 1
                            intid = vraw(277)

                        Case 2
                            intid = vraw(286)

                        Case 3
                            intid = vraw(295)

                        Case 4
                            intid = vraw(304)

                        Case 5
                            intid = vraw(313)

                        Case 6
                            intid = vraw(322)

                        Case 7
                            intid = vraw(329)

                        Case 8
                            intid = vraw(336)

                        Case 9
                            intid = vraw(343)

                        Case 10
                            intid = vraw(350)

                        Case 11
                            intid = vraw(357)

                        Case 12
                            intid = vraw(364)

                        Case 13
                            intid = vraw(371)

                        Case 14
                            intid = vraw(378)

                        Case 15
                            intid = vraw(385)

                        Case 16
                            intid = vraw(392)

                        Case 17
                            intid = vraw(399)

                    End Select
                    ' An empty id in any of the 18 slots keeps the scan moving.
                    If intid = "" Then
                        cskvrpos += 1
                        ' Wrap bound 17 covers the whole vrcsk array.
                        If cskvrpos > 17 Then
                            cskvrpos = 0
                            cskvrf = Dice.Next(1, cskvr)

                        End If
                    End If
                Else
                    cskvrpos += 1
                    If cskvrpos > 17 Then
                        cskvrpos = 0
                        cskvrf = Dice.Next(1, cskvr)

                    End If
                End If
            End While
            'Auto Team Selection End

        Else
            ' Every other pass type, including an index of -1 when nothing is selected, weighs the
            ' vDB and vLB slots. The exception is defenseeffect 5, where only the vDB slots take
            ' part.
            If defenseeffect <> 5 Then
                'team select
                'Auto Team Selection
                cskvrpos = 0

                ' Twelve-slot weighting, the same as in the defenseeffect 6 case for types 6 to 9.
                If vDB1injured = False Then
                    If vDB1i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(269)) - 65
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(0) = cskvr - 1
                Else
                    vrcsk(0) = 0
                End If
                If vDB2injured = False Then
                    If vDB2i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(278)) - 65
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(1) = cskvr - 1
                Else
                    vrcsk(1) = 0
                End If
                If vDB3injured = False Then
                    If vDB3i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(287)) - 65
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(2) = cskvr - 1
                Else
                    vrcsk(2) = 0
                End If
                If vDB4injured = False Then
                    If vDB4i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(296)) - 65
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(3) = cskvr - 1
                Else
                    vrcsk(3) = 0
                End If
                If vDB5injured = False Then
                    If vDB5i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(305)) - 65
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(4) = cskvr - 1
                Else
                    vrcsk(4) = 0
                End If
                If vDB6injured = False Then
                    If vDB6i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(314)) - 65
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(5) = cskvr - 1
                Else
                    vrcsk(5) = 0
                End If
                ' vLB slots again use the bonus list at 427, 428, 429 and 433.
                If vLB1injured = False Then
                    If vLB1i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(323)) - 65
                        If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(6) = cskvr - 1
                Else
                    vrcsk(6) = 0
                End If
                If vLB2injured = False Then
                    If vLB2i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(330)) - 65
                        If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(7) = cskvr - 1
                Else
                    vrcsk(7) = 0
                End If
                If vLB3injured = False Then
                    If vLB3i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(337)) - 65
                        If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(8) = cskvr - 1
                Else
                    vrcsk(8) = 0
                End If
                If vLB4injured = False Then
                    If vLB4i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(344)) - 65
                        If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(9) = cskvr - 1
                Else
                    vrcsk(9) = 0
                End If
                If vLB5injured = False Then
                    If vLB5i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(351)) - 65
                        If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(10) = cskvr - 1
                Else
                    vrcsk(10) = 0
                End If
                If vLB6injured = False Then
                    If vLB6i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(358)) - 65
                        If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(11) = cskvr - 1
                Else
                    vrcsk(11) = 0
                End If


                ' Roll over the twelve-slot total.
                cskvrf = Dice.Next(1, cskvr)
                intid = ""
                While intid = "" AndAlso cskvr > 1
                    If cskvrf <= vrcsk(cskvrpos) Then
                        Select Case cskvrpos
                            Case 0
                                intid = vraw(268)

                            Case 1
                                intid = vraw(277)

                            Case 2
                                intid = vraw(286)

                            Case 3
                                intid = vraw(295)

                            Case 4
                                intid = vraw(304)

                            Case 5
                                intid = vraw(313)

                            Case 6
                                intid = vraw(322)

                            Case 7
                                intid = vraw(329)

                            Case 8
                                intid = vraw(336)

                            Case 9
                                intid = vraw(343)

                            Case 10
                                intid = vraw(350)

                            Case 11
                                intid = vraw(357)

                        End Select
                        If intid = "" Then
                            cskvrpos += 1
                            ' Wraps after the last vLB slot.
                            If cskvrpos > 11 Then
                                cskvrpos = 0
                                cskvrf = Dice.Next(1, cskvr)

                            End If
                        End If
                    Else
                        cskvrpos += 1
                        If cskvrpos > 11 Then
                            cskvrpos = 0
                            cskvrf = Dice.Next(1, cskvr)

                        End If
                    End If
                End While
                'Auto Team Selection End
            Else

                'Auto Team Selection
                cskvrpos = 0

                ' For defenseeffect 5, only the vDB slots are weighed.
                If vDB1injured = False Then
                    If vDB1i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(269)) - 65
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(0) = cskvr - 1
                Else
                    vrcsk(0) = 0
                End If
                If vDB2injured = False Then
                    If vDB2i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(278)) - 65
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(1) = cskvr - 1
                Else
                    vrcsk(1) = 0
                End If
                If vDB3injured = False Then
                    If vDB3i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(287)) - 65
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(2) = cskvr - 1
                Else
                    vrcsk(2) = 0
                End If
                If vDB4injured = False Then
                    If vDB4i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(296)) - 65
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(3) = cskvr - 1
                Else
                    vrcsk(3) = 0
                End If
                If vDB5injured = False Then
                    If vDB5i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(305)) - 65
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(4) = cskvr - 1
                Else
                    vrcsk(4) = 0
                End If
                If vDB6injured = False Then
                    If vDB6i > 1 Then
                        cskvr += 10
                    Else
                        cskvr = cskvr + CInt(vraw(314)) - 65
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then
                            cskvr += 10
                        End If
                    End If
                    vrcsk(5) = cskvr - 1
                Else
                    vrcsk(5) = 0
                End If

                ' Roll over the six vDB weights.
                cskvrf = Dice.Next(1, cskvr)
                intid = ""
                While intid = "" AndAlso cskvr > 1
                    If cskvrf <= vrcsk(cskvrpos) Then
                        Select Case cskvrpos
                            Case 0
                                intid = vraw(268)

                            Case 1
                                intid = vraw(277)

                            Case 2
                                intid = vraw(286)

                            Case 3
                                intid = vraw(295)

                            Case 4
                                intid = vraw(304)

                            Case 5
                                intid = vraw(313)

                        End Select
                        If intid = "" Then
                            cskvrpos += 1
                            ' Wraps after index 5.
                            If cskvrpos > 5 Then
                                cskvrpos = 0
                                cskvrf = Dice.Next(1, cskvr)

                            End If
                        End If
                    Else
                        cskvrpos += 1
                        If cskvrpos > 5 Then
                            cskvrpos = 0
                            cskvrf = Dice.Next(1, cskvr)

                        End If
                    End If
                End While
                'Auto Team Selection End

            End If
        End If

        ' Looks up the chosen id among all 18 ids in a fixed order, whichever branch picked it,
        ' and copies the rating stored one entry after it. The raw rating is used here, not the
        ' rating minus 65 used as a weight. If an id appears in two slots, the first one listed
        ' wins.
        If intid = vraw(268) Then
            intskillpoints = vraw(269)
        ElseIf intid = vraw(277) Then
            intskillpoints = vraw(278)
        ElseIf intid = vraw(286) Then
            intskillpoints = vraw(287)
        ElseIf intid = vraw(295) Then
            intskillpoints = vraw(296)
        ElseIf intid = vraw(304) Then
            intskillpoints = vraw(305)
        ElseIf intid = vraw(313) Then
            intskillpoints = vraw(314)
        ElseIf intid = vraw(322) Then
            intskillpoints = vraw(323)
        ElseIf intid = vraw(329) Then
            intskillpoints = vraw(330)
        ElseIf intid = vraw(336) Then
            intskillpoints = vraw(337)
        ElseIf intid = vraw(343) Then
            intskillpoints = vraw(344)
        ElseIf intid = vraw(350) Then
            intskillpoints = vraw(351)
        ElseIf intid = vraw(357) Then
            intskillpoints = vraw(358)
        ElseIf intid = vraw(364) Then
            intskillpoints = vraw(365)
        ElseIf intid = vraw(371) Then
            intskillpoints = vraw(372)
        ElseIf intid = vraw(378) Then
            intskillpoints = vraw(379)
        ElseIf intid = vraw(385) Then
            intskillpoints = vraw(386)
        ElseIf intid = vraw(392) Then
            intskillpoints = vraw(393)
        ElseIf intid = vraw(399) Then
            intskillpoints = vraw(400)
        Else
            ' No listed id matched, as happens when the scan never ran, so the points start at 0.
            intskillpoints = 0
        End If

        ' Adjusts by the gap between vraw(514) and hraw(514). A lower visiting value raises the
        ' points, a higher one lowers them, and equal values leave them unchanged.
        If CInt(vraw(514)) < CInt(hraw(514)) Then
            ' A gap of two or more gives 30, and a gap of exactly one gives 15. For example,
            ' vraw(514) = 3 and hraw(514) = 5 satisfies 3 < 4, so 30 is added.
            If CInt(vraw(514)) < CInt(hraw(514)) - 1 Then
                intskillpoints += 30
            Else
                intskillpoints += 15
            End If
        ElseIf CInt(vraw(514)) > CInt(hraw(514)) Then
            ' Mirror case: with vraw(514) = 6 and hraw(514) = 5, the test 6 > 6 fails, so only 15
            ' is subtracted.
            If CInt(vraw(514)) > CInt(hraw(514)) + 1 Then
                intskillpoints -= 30
            Else
                intskillpoints -= 15
            End If
        End If
        ' Floors the points at 0. For example, a rating of 20 minus 30 would give -10, which is
        ' raised to 0.
        If intskillpoints < 0 Then intskillpoints = 0
    End Sub

End Class
