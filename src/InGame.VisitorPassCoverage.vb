Imports System.Data.OleDb
Imports System.Media
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the defender who covers the pass and leaves that player's id in intid. It also leaves
    ''' their skill, adjusted by the rating gap, in intskillpoints. Neither is declared here, so
    ''' both keep their values after the routine returns. Each healthy slot gets a band of numbers
    ''' sized by its weight, one roll lands in a band, and that slot's player is the pick.
    ''' </summary>
    Sub Vpassdefended()
        ' Starts at 1 rather than 0 so that defense1 - 1, stored in hped, equals the weight total
        ' so far, and rolls start at 1.
        Dim defense1 As Integer = 1
        ' Holds the roll being scanned for. Each branch sets it just before its scan loop, and
        ' only that loop reads it.
        Dim hdefensecount As Integer = 0
        xtest = 0
        ' Slot index shared by the weight blocks' hped entries and the scan loop. Every branch
        ' resets it to 0 before building totals, and the scan moves it one slot at a time.
        Dim playercount As Integer = 0
        ' 18 slots: 0-5 for DB, 6-11 for LB, 12-17 for DL. Each branch fills only the slots it
        ' scans. The rest stay 0 and are never read by that branch's loop.
        Dim hped(17) As Integer

        ' Index 0 and 2 draw from the six DB slots only. DB ids are at hraw(268) stepping by 9, LB
        ' ids at hraw(322) and DL ids at hraw(364) stepping by 7, and each skill is at its id
        ' index + 1.
        If Passtype.SelectedIndex = 0 Or Passtype.SelectedIndex = 2 Then 'shortpass
            'DBrush defense
            playercount = 0
            ' Every DB block has the same shape. An injured slot is skipped; otherwise a weight is
            ' added to defense1 and the new running total goes into hped. Only the slot number
            ' changes from block to block, and the id and skill fields step by 9 in hraw.
            If hDB1injured = False Then
                ' When vDB1i is above 1 the slot gets a flat weight of 10, with no skill part and
                ' no matchup bonus.
                If vDB1i > 1 Then
                    ' Example: with vDB1i at 2, a skill of 90 still adds only 10, where the skill
                    ' path below would add 25. A skill of 60 also adds 10 here, where the skill
                    ' path would take 5 away.
                    defense1 = defense1 + 10
                Else
                    ' The weight is skill minus 65, so a skill of exactly 65 adds nothing. That
                    ' slot's total then equals the one before it, and it can never be picked. A
                    ' skill below 65 lowers the running total.
                    defense1 = defense1 + CInt(hraw(269)) - 65
                    ' Adds a 10 bonus when this player's id, the field just before the skill,
                    ' equals any of hraw(423) to hraw(426).
                    If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then
                        ' VB's Or evaluates all four comparisons, but the bonus is added once
                        ' however many of them match. Example: skill 68 with a match adds 3 + 10 =
                        ' 13.
                        defense1 = defense1 + 10
                    End If
                End If
                ' hped holds running totals, not single weights. defense1 starts at 1, so defense1
                ' - 1 is the sum of every weight added so far. Example: DB1 with skill 75 and no
                ' bonus adds 10, so hped(0) is 10. DB2 with vDB2i above 1 adds a flat 10, so
                ' hped(1) is 20. A roll of 1 to 10 then picks DB1 and 11 to 20 picks DB2. Because
                ' each entry builds on the one before, these blocks must run in slot order.
                hped(0) = defense1 - 1
            Else
                ' An injured slot gets 0 and adds nothing to the total. Every roll is at least 1,
                ' so the band test never passes here and injured players are never picked.
                hped(0) = 0
            End If
            ' Same as DB1, using id hraw(277) and skill hraw(278). It adds onto the same running
            ' total, so DB2's band starts just above DB1's.
            If hDB2injured = False Then
                ' vDB2i is read only when the slot is healthy, so an injured DB2 is left out
                ' whatever vDB2i holds.
                If vDB2i > 1 Then
                    defense1 = defense1 + 10
                Else
                    ' CInt turns the stored skill into an Integer before the 65 offset is taken,
                    ' so the skill field must hold a value CInt can convert.
                    defense1 = defense1 + CInt(hraw(278)) - 65
                    ' All six DB slots test against the same four entries, hraw(423) to hraw(426),
                    ' so one listed id can earn the bonus for whichever DB slot holds it.
                    If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                ' hped(1) is at least the previous healthy slot's total unless this slot's weight
                ' is below zero. It equals hped(0) when the weight is exactly 0.
                hped(1) = defense1 - 1
            Else
                hped(1) = 0
            End If
            If hDB3injured = False Then
                ' The flat-weight test comes before the skill. A slot on the flat path is
                ' therefore weighted the same however high or low its skill is, though the skill
                ' still sets intskillpoints if this player is picked.
                If vDB3i > 1 Then
                    defense1 = defense1 + 10
                Else
                    ' Running example after totals of 10 and 20: DB3 with skill 68 and a bonus
                    ' match adds 3 + 10. defense1 goes from 21 to 34 and hped(2) becomes 33, so
                    ' DB3 wins rolls 21 to 33.
                    defense1 = defense1 + CInt(hraw(287)) - 65
                    If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(2) = defense1 - 1
            Else
                hped(2) = 0
            End If
            ' Running example: if DB4 is injured, hped(3) is 0 and defense1 stays at 34, so the
            ' next healthy slot's band starts right after DB3's.
            If hDB4injured = False Then
                ' Any vDB4i of 1 or less, including 0 and negative values, takes the skill path
                ' below.
                If vDB4i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(296)) - 65
                    If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(3) = defense1 - 1
            Else
                hped(3) = 0
            End If
            If hDB5injured = False Then
                ' A weight has no floor. A skill of 20 subtracts 45, so one weak DB can cancel the
                ' weights of several others and shrink the whole roll range.
                If vDB5i > 1 Then
                    defense1 = defense1 + 10
                Else
                    ' Running example: DB5 with skill 60 adds -5, so defense1 drops to 29 and
                    ' hped(4) is 28. Every roll up to 28 is already caught by DB1 to DB3, so DB5
                    ' gets no band at all.
                    defense1 = defense1 + CInt(hraw(305)) - 65
                    If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(4) = defense1 - 1
            Else
                hped(4) = 0
            End If
            If hDB6injured = False Then
                ' Rolls are compared against running totals. Raising one slot's weight therefore
                ' shifts every later slot's band upward but leaves the earlier bands where they
                ' are.
                If vDB6i > 1 Then
                    defense1 = defense1 + 10
                Else
                    ' Running example, finished: DB6 with skill 80 adds 15, taking defense1 to 44
                    ' and hped(5) to 43. Rolls run from 1 to 43, and DB6 wins 34 to 43. That is
                    ' only 10 numbers for a weight of 15, because DB5's -5 lowered the total
                    ' beneath it.
                    defense1 = defense1 + CInt(hraw(314)) - 65
                    If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(5) = defense1 - 1
            Else
                hped(5) = 0
            End If

            ' The roll covers 1 up to the total and is drawn again whenever a full pass over the
            ' slots finds no player.
            hdefensecount = Dice.Next(1, defense1)
            ' If defense1 is 1 or less the loop never runs and intid stays empty. The skill lookup
            ' below then matches the first slot whose id is also empty, or falls through to 0.
            intid = ""

            ' The loop ends when a slot with a non-empty id is picked, and is skipped when the
            ' weight total is not above zero. At least one slot in the scanned range needs a band
            ' wider than the slots before it and a non-empty id.
            While intid = "" And defense1 > 1
                ' Scans from slot 0 upward. Since the entries are running totals, the first slot
                ' whose total reaches the roll is the one whose band holds it.
                If hdefensecount <= hped(playercount) Then
                    ' Maps the slot index back to its id field. DB slot n uses hraw(268 + 9n), the
                    ' same offsets the weight blocks used, so slot order here must match the order
                    ' of the blocks above.
                    Select Case playercount
                        Case = 0
                            intid = hraw(268)
                        Case = 1
                            intid = hraw(277)
                        Case = 2
                            intid = hraw(286)
                        Case = 3
                            intid = hraw(295)
                        Case = 4
                            intid = hraw(304)
                        Case = 5
                            intid = hraw(313)
                    End Select

                    ' An empty id means no player sits in this slot. The same roll moves on to the
                    ' next slot, so this band is taken by the next slot whose total also reaches
                    ' the roll.
                    If intid = "" Then
                        ' Example with totals 10, 20 and 33 and a roll of 25: slot 2 is the first
                        ' to reach 25. If its id is empty, the scan moves to slot 3 and keeps the
                        ' same roll, and the next slot with a total of 25 or more takes it.
                        playercount = playercount + 1
                        ' After the last DB slot the scan wraps to slot 0 with a fresh roll
                        ' instead of ending with no pick.
                        If playercount > 5 Then
                            ' The last healthy slot's total equals defense1 - 1, the top of the
                            ' roll range, so the scan reaches that slot for any roll. It can only
                            ' pass beyond it, and so reach this wrap, when that slot's id is
                            ' empty.
                            playercount = 0
                            hdefensecount = Dice.Next(1, defense1)

                        End If
                    End If
                Else
                    ' The roll is above this slot's running total, so its band lies further along.
                    playercount = playercount + 1
                    ' Injured slots after the last healthy one hold a total of 0, so a scan that
                    ' arrives there moves through this branch until it wraps.
                    If playercount > 5 Then
                        playercount = 0
                        ' Both wrap points draw the same way, so the roll range stays the same on
                        ' every pass of the loop.
                        hdefensecount = Dice.Next(1, defense1)

                    End If
                End If
            End While

            '_________________________________________________________________________________________________________
        ElseIf Passtype.SelectedIndex = 9 Or Passtype.SelectedIndex = 8 Or Passtype.SelectedIndex = 7 Or Passtype.SelectedIndex = 6 Then
            ' For index 6 to 9, defenseeffect 6 adds the six LB slots to the draw. Any other value
            ' uses the DB slots only.
            If defenseeffect = 6 Then
                ' The totals are rebuilt from defense1 = 1. Only one branch runs per call, so
                ' nothing carries over from the short-pass branch.
                playercount = 0
                'DBrush defense
                If hDB1injured = False Then
                    ' These six DB blocks repeat the short-pass branch exactly. A change to DB
                    ' weighting must be repeated in all six DB copies across the branches, or the
                    ' same defenders will be weighted differently by pass type.
                    If vDB1i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(269)) - 65
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    ' hped(0) is written on both paths of this If, so the scan never reads a total
                    ' left from an earlier call.
                    hped(0) = defense1 - 1
                Else
                    hped(0) = 0
                End If
                If hDB2injured = False Then
                    If vDB2i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(278)) - 65
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(1) = defense1 - 1
                Else
                    hped(1) = 0
                End If
                If hDB3injured = False Then
                    If vDB3i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(287)) - 65
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(2) = defense1 - 1
                Else
                    hped(2) = 0
                End If
                If hDB4injured = False Then
                    If vDB4i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(296)) - 65
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(3) = defense1 - 1
                Else
                    hped(3) = 0
                End If
                If hDB5injured = False Then
                    If vDB5i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(305)) - 65
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(4) = defense1 - 1
                Else
                    hped(4) = 0
                End If
                If hDB6injured = False Then
                    If vDB6i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(314)) - 65
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(5) = defense1 - 1
                Else
                    hped(5) = 0
                End If

                'LB
                If hLB1injured = False Then
                    ' As for the DBs, vLB1i above 1 gives a flat 10 with no skill part and no
                    ' bonus.
                    If vLB1i > 1 Then
                        ' Example: with the six DB totals ending at 30, defense1 is 31. A flat 10
                        ' here makes defense1 41 and hped(6) 40, giving LB1 the rolls 31 to 40.
                        defense1 = defense1 + 10
                    Else
                        ' LB slots get their bonus from a different list: hraw(427), hraw(428),
                        ' hraw(429) and hraw(433).
                        defense1 = defense1 + CInt(hraw(323)) - 65
                        ' Example: an LB with skill 80 and a bonus match adds 15 + 10 = 25. As for
                        ' DBs, the Or evaluates all four tests but adds 10 only once.
                        If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    ' LB totals carry on from the last DB total, so every LB band sits above every
                    ' DB band.
                    hped(6) = defense1 - 1
                Else
                    ' If every LB is injured, defense1 stays at the DB total and each LB total is
                    ' 0. The bands then match the DB-only draw, and only the wrap point differs.
                    hped(6) = 0
                End If

                ' LB ids step by 7 in hraw, from 322 to 357, with each skill one field later. The
                ' DB ids step by 9.
                If hLB2injured = False Then
                    If vLB2i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(330)) - 65
                        If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(7) = defense1 - 1
                Else
                    hped(7) = 0
                End If

                ' Example: three healthy LBs with skill 70 and no bonus each add 5, so their bands
                ' are five numbers wide and sit in order above the DB bands.
                If hLB3injured = False Then
                    If vLB3i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(337)) - 65
                        If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(8) = defense1 - 1
                Else
                    hped(8) = 0
                End If
                If hLB4injured = False Then
                    If vLB4i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        ' hraw(433) in this list also appears in the DL list. The LB and DL lists
                        ' have no other entry in common.
                        defense1 = defense1 + CInt(hraw(344)) - 65
                        If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(9) = defense1 - 1
                Else
                    hped(9) = 0
                End If

                If hLB5injured = False Then
                    If vLB5i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(351)) - 65
                        If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(10) = defense1 - 1
                Else
                    hped(10) = 0
                End If
                If hLB6injured = False Then
                    If vLB6i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        ' When LB6 is healthy, hped(11) is the top of the roll range for the
                        ' twelve-slot draws.
                        defense1 = defense1 + CInt(hraw(358)) - 65
                        If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(11) = defense1 - 1
                Else
                    hped(11) = 0
                End If

                ' Same draw as the DB-only case, but over 12 slots, so the scan wraps after slot
                ' 11.
                hdefensecount = Dice.Next(1, defense1)
                ' Clearing is needed because intid is shared and still holds the previous pick.
                ' Without it the While test would fail at once and the old id would be used again.
                intid = ""

                ' Example: DB totals end at 30 and LB1's total is 55. A roll of 40 passes slots 0
                ' to 5, since each total is below 40, and stops at slot 6, picking hraw(322).
                While intid = "" And defense1 > 1
                    ' Slots 0 to 11 are all filled in this branch, so no stale entry is read.
                    If hdefensecount <= hped(playercount) Then
                        ' Cases 6 to 11 read the LB ids at hraw(322 + 7 × (n - 6)), the same
                        ' offsets the LB blocks used for their weights.
                        Select Case playercount
                            Case = 0
                                intid = hraw(268)
                            Case = 1
                                intid = hraw(277)
                            Case = 2
                                intid = hraw(286)
                            Case = 3
                                intid = hraw(295)
                            Case = 4
                                intid = hraw(304)
                            Case = 5
                                intid = hraw(313)
                            Case = 6
                                intid = hraw(322)
                            Case = 7
                                intid = hraw(329)
                            Case = 8
                                intid = hraw(336)
                            Case = 9
                                intid = hraw(343)
                            Case = 10
                                intid = hraw(350)
                            Case = 11
                                intid = hraw(357)
                        End Select

                        If intid = "" Then
                            playercount = playercount + 1
                            ' The wrap comes after slot 11, the last LB, because this branch
                            ' filled twelve totals.
                            If playercount > 11 Then
                                playercount = 0
                                hdefensecount = Dice.Next(1, defense1)

                            End If
                        End If
                    Else
                        playercount = playercount + 1
                        If playercount > 11 Then
                            playercount = 0
                            hdefensecount = Dice.Next(1, defense1)
                        End If
                    End If
                End While
            Else
                ' Any defenseeffect other than 6 falls back to the DB-only draw used for index 0
                ' and 2.
                playercount = 0
                'DBrush defense
                If hDB1injured = False Then
                    ' Same DB weighting as the other copies. Here only these six totals, and a
                    ' roll within their sum, decide the pick.
                    If vDB1i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(269)) - 65
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    ' LB and DL totals are not computed on this path, so the roll range covers DB
                    ' weights alone.
                    hped(0) = defense1 - 1
                Else
                    hped(0) = 0
                End If
                If hDB2injured = False Then
                    If vDB2i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(278)) - 65
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(1) = defense1 - 1
                Else
                    hped(1) = 0
                End If
                If hDB3injured = False Then
                    If vDB3i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(287)) - 65
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(2) = defense1 - 1
                Else
                    hped(2) = 0
                End If
                If hDB4injured = False Then
                    If vDB4i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(296)) - 65
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(3) = defense1 - 1
                Else
                    hped(3) = 0
                End If
                If hDB5injured = False Then
                    If vDB5i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(305)) - 65
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(4) = defense1 - 1
                Else
                    hped(4) = 0
                End If
                If hDB6injured = False Then
                    If vDB6i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(314)) - 65
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(5) = defense1 - 1
                Else
                    hped(5) = 0
                End If

                ' The roll and scan match the short-pass branch, so for indexes 6 to 9 an LB or DL
                ' can only be picked when defenseeffect is 6.
                hdefensecount = Dice.Next(1, defense1)
                intid = ""

                While intid = "" And defense1 > 1
                    If hdefensecount <= hped(playercount) Then
                        Select Case playercount
                            Case = 0
                                intid = hraw(268)
                            Case = 1
                                intid = hraw(277)
                            Case = 2
                                intid = hraw(286)
                            Case = 3
                                intid = hraw(295)
                            Case = 4
                                intid = hraw(304)
                            Case = 5
                                intid = hraw(313)
                        End Select

                        If intid = "" Then
                            playercount = playercount + 1
                            ' Wrapping after slot 5 keeps the scan from reading hped(6) onward,
                            ' which this branch leaves at 0.
                            If playercount > 5 Then
                                playercount = 0
                                hdefensecount = Dice.Next(1, defense1)

                            End If
                        End If
                    Else
                        playercount = playercount + 1
                        If playercount > 5 Then
                            playercount = 0
                            hdefensecount = Dice.Next(1, defense1)

                        End If
                    End If
                End While
            End If
            '_________________________________________________________________________________________________________
        ElseIf Passtype.SelectedIndex = 1 Then 'longpass
            ' Index 1 is the only case that adds the six DL slots, so all 18 hped entries are
            ' filled and scanned.
            playercount = 0

            'DBrush defense
            If hDB1injured = False Then
                ' All 18 totals are built in DB, LB, DL order. The DB and LB blocks match those in
                ' the twelve-slot branches, and the DL blocks follow them.
                If vDB1i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(269)) - 65
                    If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                ' DB totals come first in every branch, so a healthy DB1 with a positive weight w
                ' gets the rolls 1 to w.
                hped(0) = defense1 - 1
            Else
                hped(0) = 0
            End If
            If hDB2injured = False Then
                If vDB2i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(278)) - 65
                    If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(1) = defense1 - 1
            Else
                hped(1) = 0
            End If
            If hDB3injured = False Then
                If vDB3i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(287)) - 65
                    If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(2) = defense1 - 1
            Else
                hped(2) = 0
            End If
            If hDB4injured = False Then
                If vDB4i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(296)) - 65
                    If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(3) = defense1 - 1
            Else
                hped(3) = 0
            End If
            If hDB5injured = False Then
                If vDB5i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(305)) - 65
                    If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(4) = defense1 - 1
            Else
                hped(4) = 0
            End If
            If hDB6injured = False Then
                If vDB6i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(314)) - 65
                    If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(5) = defense1 - 1
            Else
                hped(5) = 0
            End If

            'LB
            If hLB1injured = False Then
                If vLB1i > 1 Then
                    defense1 = defense1 + 10
                Else
                    ' LB weighting matches the twelve-slot branches, so an LB's band is the same
                    ' width here. Its share of rolls is smaller because the DL totals extend the
                    ' range.
                    defense1 = defense1 + CInt(hraw(323)) - 65
                    If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(6) = defense1 - 1
            Else
                hped(6) = 0
            End If

            If hLB2injured = False Then
                If vLB2i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(330)) - 65
                    If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(7) = defense1 - 1
            Else
                hped(7) = 0
            End If

            If hLB3injured = False Then
                If vLB3i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(337)) - 65
                    If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(8) = defense1 - 1
            Else
                hped(8) = 0
            End If
            If hLB4injured = False Then
                If vLB4i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(344)) - 65
                    If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(9) = defense1 - 1
            Else
                hped(9) = 0
            End If
            If hLB5injured = False Then
                If vLB5i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(351)) - 65
                    If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(10) = defense1 - 1
            Else
                hped(10) = 0
            End If
            If hLB6injured = False Then
                If vLB6i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(358)) - 65
                    If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(11) = defense1 - 1
            Else
                hped(11) = 0
            End If

            'DLine vs LongPass
            If hDL1injured = False Then
                ' A flat 10 when vDL1i is above 1, as for the other positions.
                If vDL1i > 1 Then
                    ' Example: with DB and LB totals ending at 90, defense1 is 91. A flat 10 here
                    ' gives hped(12) 100 and DL1 the rolls 91 to 100.
                    defense1 = defense1 + 10
                Else
                    ' DL ids step by 7 from hraw(364) to hraw(399), with each skill one field
                    ' later, the same layout as the LBs.
                    defense1 = defense1 + CInt(hraw(365)) - 65
                    ' The DL bonus list is hraw(430) to hraw(432) plus hraw(433). hraw(433) is the
                    ' one entry shared with the LB list, so a player matching it can earn the
                    ' bonus as an LB or as a DL.
                    If hraw(364) = hraw(430) Or hraw(364) = hraw(431) Or hraw(364) = hraw(432) Or hraw(364) = hraw(433) Then
                        ' Example: a DL with skill 72 whose id matches hraw(433) adds 7 + 10 = 17.
                        defense1 = defense1 + 10
                    End If
                End If
                ' DL totals continue above the LB totals, so DL bands come last in the scan.
                hped(12) = defense1 - 1
            Else
                hped(12) = 0
            End If

            If hDL2injured = False Then
                If vDL2i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(372)) - 65
                    If hraw(371) = hraw(430) Or hraw(371) = hraw(431) Or hraw(371) = hraw(432) Or hraw(371) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(13) = defense1 - 1
            Else
                hped(13) = 0
            End If

            ' With 18 slots the roll range is the sum of all weights, so including DLs lowers
            ' every DB's and LB's chance of covering a long pass.
            If hDL3injured = False Then
                If vDL3i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(379)) - 65
                    If hraw(378) = hraw(430) Or hraw(378) = hraw(431) Or hraw(378) = hraw(432) Or hraw(378) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(14) = defense1 - 1
            Else
                hped(14) = 0
            End If
            ' DL4's id and skill are hraw(385) and hraw(386), following the step of 7 from DL1.
            If hDL4injured = False Then
                If vDL4i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(386)) - 65
                    If hraw(385) = hraw(430) Or hraw(385) = hraw(431) Or hraw(385) = hraw(432) Or hraw(385) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(15) = defense1 - 1
            Else
                hped(15) = 0
            End If
            If hDL5injured = False Then
                If vDL5i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(393)) - 65
                    If hraw(392) = hraw(430) Or hraw(392) = hraw(431) Or hraw(392) = hraw(432) Or hraw(392) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                hped(16) = defense1 - 1
            Else
                hped(16) = 0
            End If
            If hDL6injured = False Then
                If vDL6i > 1 Then
                    defense1 = defense1 + 10
                Else
                    defense1 = defense1 + CInt(hraw(400)) - 65
                    If hraw(399) = hraw(430) Or hraw(399) = hraw(431) Or hraw(399) = hraw(432) Or hraw(399) = hraw(433) Then
                        defense1 = defense1 + 10
                    End If
                End If
                ' When DL6 is healthy, hped(17) equals defense1 - 1, the top of the roll range, so
                ' any roll that reaches slot 17 is caught there.
                hped(17) = defense1 - 1
            Else
                hped(17) = 0
            End If

            ' Draws over all 18 slots; the scan wraps after slot 17.
            hdefensecount = Dice.Next(1, defense1)
            ' Reset for the same reason as in the other branches: intid is shared and would
            ' otherwise still hold the last pick.
            intid = ""

            ' Example: DB totals end at 30, LB totals at 90, and DL6's total is 120. A roll of 95
            ' passes slots 0 to 11 and stops at the first DL total of 95 or more.
            While intid = "" And defense1 > 1
                ' Slot order here is DB, then LB, then DL, matching the order the totals were
                ' built in.
                If hdefensecount <= hped(playercount) Then
                    ' Cases 12 to 17 return the DL ids, and their offsets must match those the DL
                    ' blocks used to weight the same slots.
                    Select Case playercount
                        Case = 0
                            intid = hraw(268)
                        Case = 1
                            intid = hraw(277)
                        Case = 2
                            intid = hraw(286)
                        Case = 3
                            intid = hraw(295)
                        Case = 4
                            intid = hraw(304)
                        Case = 5
                            intid = hraw(313)
                        Case = 6
                            intid = hraw(322)
                        Case = 7
                            intid = hraw(329)
                        Case = 8
                            intid = hraw(336)
                        Case = 9
                            intid = hraw(343)
                        Case = 10
                            intid = hraw(350)
                        Case = 11
                            intid = hraw(357)
                        Case = 12
                            intid = hraw(364)
                        Case = 13
                            intid = hraw(371)
                        Case = 14
                            intid = hraw(378)
                        Case = 15
                            intid = hraw(385)
                        Case = 16
                            intid = hraw(392)
                        Case = 17
                            intid = hraw(399)
                    End Select

                    If intid = "" Then
                        playercount = playercount + 1
                        ' The wrap comes after slot 17, the last DL, since this is the only branch
                        ' that fills DL totals.
                        If playercount > 17 Then
                            playercount = 0
                            hdefensecount = Dice.Next(1, defense1)

                        End If
                    End If
                Else
                    playercount = playercount + 1
                    If playercount > 17 Then
                        playercount = 0
                        hdefensecount = Dice.Next(1, defense1)

                    End If
                End If
            End While

        Else 'default
            ' Any other pass type adds the LB slots unless defenseeffect is 5, which limits the
            ' draw to the DBs.
            playercount = 0
            ' The sense is reversed from the 6 to 9 branch. There LBs join only when defenseeffect
            ' is 6; here they join for every value except 5. This branch covers indexes 3, 4 and 5
            ' and any other index not tested above.
            If defenseeffect <> 5 Then
                playercount = 0
                'DBrush defense
                If hDB1injured = False Then
                    ' The DB and LB blocks that follow repeat the defenseeffect 6 branch exactly,
                    ' so for these pass types the draw is the same twelve-slot draw.
                    If vDB1i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(269)) - 65
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(0) = defense1 - 1
                Else
                    hped(0) = 0
                End If
                If hDB2injured = False Then
                    If vDB2i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(278)) - 65
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(1) = defense1 - 1
                Else
                    hped(1) = 0
                End If
                If hDB3injured = False Then
                    If vDB3i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(287)) - 65
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(2) = defense1 - 1
                Else
                    hped(2) = 0
                End If
                If hDB4injured = False Then
                    If vDB4i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(296)) - 65
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(3) = defense1 - 1
                Else
                    hped(3) = 0
                End If
                If hDB5injured = False Then
                    If vDB5i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(305)) - 65
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(4) = defense1 - 1
                Else
                    hped(4) = 0
                End If
                If hDB6injured = False Then
                    If vDB6i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(314)) - 65
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(5) = defense1 - 1
                Else
                    hped(5) = 0
                End If

                'LB
                If hLB1injured = False Then
                    If vLB1i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(323)) - 65
                        If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    ' LB1's total continues from DB6's, so linebackers can only be picked by rolls
                    ' above the last DB total.
                    hped(6) = defense1 - 1
                Else
                    hped(6) = 0
                End If

                If hLB2injured = False Then
                    If vLB2i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(330)) - 65
                        If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(7) = defense1 - 1
                Else
                    hped(7) = 0
                End If

                If hLB3injured = False Then
                    If vLB3i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(337)) - 65
                        If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(8) = defense1 - 1
                Else
                    hped(8) = 0
                End If
                If hLB4injured = False Then
                    If vLB4i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(344)) - 65
                        If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(9) = defense1 - 1
                Else
                    hped(9) = 0
                End If

                If hLB5injured = False Then
                    If vLB5i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(351)) - 65
                        If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(10) = defense1 - 1
                Else
                    hped(10) = 0
                End If
                If hLB6injured = False Then
                    If vLB6i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(358)) - 65
                        If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(11) = defense1 - 1
                Else
                    hped(11) = 0
                End If

                ' 12-slot draw, the same as the defenseeffect 6 case above.
                hdefensecount = Dice.Next(1, defense1)
                ' Cleared so the While test starts a fresh scan instead of keeping the previous
                ' call's id.
                intid = ""

                ' The scan reads hped(0) to hped(11), all set by the blocks above on this path.
                While intid = "" And defense1 > 1
                    If hdefensecount <= hped(playercount) Then
                        Select Case playercount
                            Case = 0
                                intid = hraw(268)
                            Case = 1
                                intid = hraw(277)
                            Case = 2
                                intid = hraw(286)
                            Case = 3
                                intid = hraw(295)
                            Case = 4
                                intid = hraw(304)
                            Case = 5
                                intid = hraw(313)
                            Case = 6
                                intid = hraw(322)
                            Case = 7
                                intid = hraw(329)
                            Case = 8
                                intid = hraw(336)
                            Case = 9
                                intid = hraw(343)
                            Case = 10
                                intid = hraw(350)
                            Case = 11
                                intid = hraw(357)
                        End Select

                        If intid = "" Then
                            playercount = playercount + 1
                            ' The wrap comes after slot 11, matching the twelve totals built here.
                            If playercount > 11 Then
                                playercount = 0
                                hdefensecount = Dice.Next(1, defense1)

                            End If
                        End If
                    Else
                        playercount = playercount + 1
                        If playercount > 11 Then
                            playercount = 0
                            hdefensecount = Dice.Next(1, defense1)

                        End If
                    End If
                End While
            Else
                ' defenseeffect 5: DB slots only, wrapping after slot 5.
                playercount = 0
                'DBrush defense
                If hDB1injured = False Then
                    ' With defenseeffect 5 the LB totals are not computed, so on this path
                    ' linebackers never cover these pass types.
                    If vDB1i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(269)) - 65
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(0) = defense1 - 1
                Else
                    hped(0) = 0
                End If
                If hDB2injured = False Then
                    If vDB2i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(278)) - 65
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(1) = defense1 - 1
                Else
                    hped(1) = 0
                End If
                If hDB3injured = False Then
                    If vDB3i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(287)) - 65
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(2) = defense1 - 1
                Else
                    hped(2) = 0
                End If
                If hDB4injured = False Then
                    If vDB4i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(296)) - 65
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(3) = defense1 - 1
                Else
                    hped(3) = 0
                End If
                If hDB5injured = False Then
                    If vDB5i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(305)) - 65
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(4) = defense1 - 1
                Else
                    hped(4) = 0
                End If
                If hDB6injured = False Then
                    If vDB6i > 1 Then
                        defense1 = defense1 + 10
                    Else
                        defense1 = defense1 + CInt(hraw(314)) - 65
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then
                            defense1 = defense1 + 10
                        End If
                    End If
                    hped(5) = defense1 - 1
                Else
                    hped(5) = 0
                End If

                ' Roll over the DB total only; the LB entries of hped are not filled or read on
                ' this path.
                hdefensecount = Dice.Next(1, defense1)
                ' Cleared for the same reason as in the other branches, since intid keeps its
                ' value between calls.
                intid = ""

                While intid = "" And defense1 > 1
                    If hdefensecount <= hped(playercount) Then
                        Select Case playercount
                            Case = 0
                                intid = hraw(268)
                            Case = 1
                                intid = hraw(277)
                            Case = 2
                                intid = hraw(286)
                            Case = 3
                                intid = hraw(295)
                            Case = 4
                                intid = hraw(304)
                            Case = 5
                                intid = hraw(313)
                        End Select

                        If intid = "" Then
                            playercount = playercount + 1
                            ' Wraps after slot 5, because only DB totals were built on this path.
                            If playercount > 5 Then
                                playercount = 0
                                hdefensecount = Dice.Next(1, defense1)

                            End If
                        End If
                    Else
                        playercount = playercount + 1
                        If playercount > 5 Then
                            playercount = 0
                            hdefensecount = Dice.Next(1, defense1)

                        End If
                    End If
                End While
            End If

        End If

        ' Looks up the picked player's skill from the field just after their id. The tests run in
        ' slot order, so if two slots share an id, the first slot's skill is used. All 18 slots
        ' are checked, whichever branch made the pick.
        If intid = hraw(268) Then
            ' This is the raw skill, not the draw weight: the minus 65 offset and the matchup
            ' bonus only affected who got picked.
            intskillpoints = hraw(269)
        ElseIf intid = hraw(277) Then
            intskillpoints = hraw(278)
        ElseIf intid = hraw(286) Then
            intskillpoints = hraw(287)
        ElseIf intid = hraw(295) Then
            intskillpoints = hraw(296)
        ElseIf intid = hraw(304) Then
            intskillpoints = hraw(305)
        ElseIf intid = hraw(313) Then
            intskillpoints = hraw(314)
        ElseIf intid = hraw(322) Then
            ' From here on the tests use LB ids. After a pick from a DB-only draw, intid holds a
            ' DB id, so one of the six tests above matches first.
            intskillpoints = hraw(323)
        ElseIf intid = hraw(329) Then
            intskillpoints = hraw(330)
        ElseIf intid = hraw(336) Then
            intskillpoints = hraw(337)
        ElseIf intid = hraw(343) Then
            intskillpoints = hraw(344)
        ElseIf intid = hraw(350) Then
            intskillpoints = hraw(351)
        ElseIf intid = hraw(357) Then
            intskillpoints = hraw(358)
        ElseIf intid = hraw(364) Then
            ' The DL tests: a picked id reaches them only after a long pass, the one draw that can
            ' return a DL id, unless that id also sits in an earlier slot.
            intskillpoints = hraw(365)
        ElseIf intid = hraw(371) Then
            intskillpoints = hraw(372)
        ElseIf intid = hraw(378) Then
            intskillpoints = hraw(379)
        ElseIf intid = hraw(385) Then
            intskillpoints = hraw(386)
        ElseIf intid = hraw(392) Then
            intskillpoints = hraw(393)
        ElseIf intid = hraw(399) Then
            intskillpoints = hraw(400)
        Else
            ' Reached only when intid matches none of the 18 slot ids.
            intskillpoints = 0
        End If

        ' Shifts the skill by the gap between vraw(514) and hraw(514). It adds 30 when vraw is
        ' ahead by 2 or more and 15 when ahead by 1. It subtracts 15 when behind by 1 and 30 when
        ' behind by 2 or more. An equal rating leaves it unchanged. Example: vraw 7 and hraw 5
        ' gives +30; vraw 5 and hraw 6 gives -15. This happens after the pick, so the gap never
        ' changes who covers the pass.
        If CInt(vraw(514)) > CInt(hraw(514)) Then
            ' hraw below vraw - 1 means the gap is at least 2.
            If CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                ' Both values pass through CInt for every comparison, so the comparison is numeric
                ' whatever type the fields hold. Example: hraw 3 and vraw 6, where 3 < 5, so a
                ' skill of 70 becomes 100.
                intskillpoints = intskillpoints + 30
            Else
                ' Example: vraw 6 and hraw 5. 5 is not below 5, so the gap is exactly 1 and a
                ' skill of 70 becomes 85.
                intskillpoints = intskillpoints + 15
            End If
        ElseIf CInt(vraw(514)) < CInt(hraw(514)) Then


            ' Mirror of the check above: hraw above vraw + 1 means a gap of at least 2.
            If CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                ' Example: hraw 8 and vraw 6. 8 > 7, so the gap is 2 and a skill of 70 becomes 40.
                intskillpoints = intskillpoints - 30
            Else
                ' Example: hraw 7 and vraw 6. 7 is not above 7, so the gap is 1 and a skill of 70
                ' becomes 55.
                intskillpoints = intskillpoints - 15
            End If
        End If

        ' Floors the result at 0. Example: skill 20 with hraw ahead by 2 gives -10, stored as 0.
        ' There is no upper cap, so a high skill plus 30 goes through unchanged.
        If intskillpoints < 0 Then
            ' The floor applies after the gap adjustment. A skill of 0 from the fallback above
            ' stays 0 when hraw is ahead and rises by 15 or 30 when vraw is ahead.
            intskillpoints = 0
        End If

    End Sub

End Class
