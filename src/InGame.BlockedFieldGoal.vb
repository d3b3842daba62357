' Handles a blocked field-goal attempt, split across the partial InGame form class.
' FGkickBLOCKaction first chooses the blocking defender from the defending team's record by a
' weighted cumulative roll, then charges the kicker an attempt in the matching distance bucket and
' rewrites that kicker's row in the statistics grid. Finally it writes the play-by-play text. A
' fourth-down roll of 73 or less appends summary lines and ends the play or flags an injured
' kicker, while every other case sets the blocked-return flags instead. It reads and writes shared
' form state such as sackerid, the kicker counters, the Down and score fields and the end-of-play
' flags.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The work runs in a fixed order: blocker choice, kicker attempt and grid update, then the
    ''' outcome branch. The outcome text needs sacknames, so the blocker must be chosen first. The
    ''' attempt is always counted, even when the block later becomes a return.
    ''' </summary>
    Sub FGkickBLOCKaction()

        ' This is the outcome roll. With Random's exclusive upper bound it spans 1..100, and
        ' values of 73 or less take the fourth-down "take over" branch further down. The roll is
        ' drawn here, but the Down check below may overwrite it.
        Dim FinalmissblocksackPICK As Integer = Dice.Next(1, 101)
        Dim sacknames As String = ""
        Dim sackcount As Integer = 0

        ' When vposssb is visible, the blocker comes from the hraw record (home injuries and ids).
        ' Otherwise the mirrored block below draws from vraw.
        If vposssb.Visible = True Then
            ' The array has one slot per possible blocker, 18 in all: 6 DBs, 6 LBs and 6 DLs. Each
            ' slot holds the running total reached after that player's weight was added, so the
            ' slots form the upper bounds of consecutive ranges.
            Dim sackchances(17) As Integer
            ' The running total starts at 1, so each upper bound is the running total minus 1. The
            ' final value is one past the last live bound, which matches the exclusive upper bound
            ' passed to Dice.Next later.
            Dim sacktotal As Integer = 1
            Dim rushnum As Integer = 0
            ' Each uninjured player adds a weight of 200 minus a rating field that sits 4 entries
            ' after their id (272 after 268). A lower rating therefore gives a bigger share. For
            ' example, a rating of 150 adds 50, so the first bound becomes 50. CInt needs that
            ' entry to be numeric text.
            If hDB1injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(272))
                ' If this player's id equals any of entries 423–426 in the same record, 10 is
                ' taken off the player's weight. With a rating of 150, the first bound becomes 40
                ' instead of 50.
                If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                ' This stores the cumulative upper bound for slot 0.
                sackchances(0) = sacktotal - 1
            Else
                ' An injured player gets a bound of 0 and adds no weight. The roll is at least 1,
                ' so this slot can never be selected.
                sackchances(0) = 0
            End If
            ' The DB ids step by 9 entries (268, 277 and so on up to 313), and each rating is
            ' always 4 entries past its id.
            If hDB2injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(281))
                If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(1) = sacktotal - 1
            Else
                sackchances(1) = 0
            End If
            If hDB3injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(290))
                If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(2) = sacktotal - 1
            Else
                sackchances(2) = 0
            End If
            If hDB4injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(299))
                If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(3) = sacktotal - 1
            Else
                sackchances(3) = 0
            End If
            If hDB5injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(308))
                If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(4) = sacktotal - 1
            Else
                sackchances(4) = 0
            End If
            If hDB6injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(317))
                If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(5) = sacktotal - 1
            Else
                sackchances(5) = 0
            End If
            ' The linebacker slots 6–11 use ids stepping by 7 (322 to 357), with the rating again
            ' 4 past the id. The match list for the 10-point cut is entries 427, 428, 429 and 433.
            If hLB1injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(326))
                If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(6) = sacktotal - 1
            Else
                sackchances(6) = 0
            End If
            If hLB2injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(333))
                If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(7) = sacktotal - 1
            Else
                sackchances(7) = 0
            End If
            If hLB3injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(340))
                If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(8) = sacktotal - 1
            Else
                sackchances(8) = 0
            End If
            If hLB4injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(347))
                If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(9) = sacktotal - 1
            Else
                sackchances(9) = 0
            End If
            If hLB5injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(354))
                If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(10) = sacktotal - 1
            Else
                sackchances(10) = 0
            End If
            If hLB6injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(361))
                If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(11) = sacktotal - 1
            Else
                sackchances(11) = 0
            End If
            ' The defensive-line slots 12–17 use ids 364 to 399, stepping by 7. Their match list
            ' is entries 430–433, so entry 433 is shared with the linebacker list.
            If hDL1injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(368))
                If hraw(364) = hraw(430) Or hraw(364) = hraw(431) Or hraw(364) = hraw(432) Or hraw(364) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(12) = sacktotal - 1
            Else
                sackchances(12) = 0
            End If
            If hDL2injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(375))
                If hraw(371) = hraw(430) Or hraw(371) = hraw(431) Or hraw(371) = hraw(432) Or hraw(371) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(13) = sacktotal - 1
            Else
                sackchances(13) = 0
            End If
            If hDL3injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(382))
                If hraw(378) = hraw(430) Or hraw(378) = hraw(431) Or hraw(378) = hraw(432) Or hraw(378) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(14) = sacktotal - 1
            Else
                sackchances(14) = 0
            End If
            If hDL4injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(389))
                If hraw(385) = hraw(430) Or hraw(385) = hraw(431) Or hraw(385) = hraw(432) Or hraw(385) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(15) = sacktotal - 1
            Else
                sackchances(15) = 0
            End If
            If hDL5injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(396))
                If hraw(392) = hraw(430) Or hraw(392) = hraw(431) Or hraw(392) = hraw(432) Or hraw(392) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(16) = sacktotal - 1
            Else
                sackchances(16) = 0
            End If
            If hDL6injured = False Then
                sacktotal = sacktotal + 200 - CInt(hraw(403))
                If hraw(399) = hraw(430) Or hraw(399) = hraw(431) Or hraw(399) = hraw(432) Or hraw(399) = hraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(17) = sacktotal - 1
            Else
                sackchances(17) = 0
            End If

            ' The roll spans 1..sacktotal-1, which is the top live bound. Worked example: DB1 gets
            ' bound 50, DB2 is injured and gets 0, and DB3 with rating 170 and a list match gets
            ' 50+30-10, a bound of 70. A roll of 60 then fails slot 0 (50) and slot 1 (0), and
            ' lands on slot 2 (70).
            Dim sacknumber As Integer = Dice.Next(1, sacktotal)
            ' sackerid is class-level state. It is cleared so the loop below runs until some slot
            ' claims the roll.
            sackerid = ""
            While sackerid = ""
                ' The scan takes the first slot whose bound is at least the roll. This acts as the
                ' cumulative-range lookup, because each earlier bound has already been passed.
                If sacknumber <= sackchances(sackcount) Then
                    ' The Select maps the slot index back to that player's id entry, using the
                    ' same offsets that built the bounds.
                    Select Case sackcount
                        Case 0
                            sackerid = hraw(268)
                        Case 1
                            sackerid = hraw(277)
                        Case 2
                            sackerid = hraw(286)
                        Case 3
                            sackerid = hraw(295)
                        Case 4
                            sackerid = hraw(304)
                        Case 5
                            sackerid = hraw(313)
                        Case 6
                            sackerid = hraw(322)
                        Case 7
                            sackerid = hraw(329)
                        Case 8
                            sackerid = hraw(336)
                        Case 9
                            sackerid = hraw(343)
                        Case 10
                            sackerid = hraw(350)
                        Case 11
                            sackerid = hraw(357)
                        Case 12
                            sackerid = hraw(364)
                        Case 13
                            sackerid = hraw(371)
                        Case 14
                            sackerid = hraw(378)
                        Case 15
                            sackerid = hraw(385)
                        Case 16
                            sackerid = hraw(392)
                        Case 17
                            sackerid = hraw(399)
                    End Select
                Else
                    ' sackcount is the scan index here, and later it is reused as a grid row
                    ' index.
                    sackcount = sackcount + 1
                    ' After all 18 slots are scanned without a hit, the scan restarts at slot 0
                    ' with a fresh roll under the same bounds.
                    If sackcount = 18 Then
                        sackcount = 0
                        sacknumber = Dice.Next(1, sacktotal)
                    End If
                End If
            End While
        Else
            ' This mirrors the home-side block above, drawing blockers from vraw and the
            ' v-prefixed injury flags with identical offsets, weights and list checks.
            Dim sackchances(17) As Integer
            Dim sacktotal As Integer = 1
            Dim rushnum As Integer = 0
            If vDB1injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(272))
                If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(0) = sacktotal - 1
            Else
                sackchances(0) = 0
            End If
            If vDB2injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(281))
                If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(1) = sacktotal - 1
            Else
                sackchances(1) = 0
            End If
            If vDB3injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(290))
                If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(2) = sacktotal - 1
            Else
                sackchances(2) = 0
            End If
            If vDB4injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(299))
                If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(3) = sacktotal - 1
            Else
                sackchances(3) = 0
            End If
            If vDB5injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(308))
                If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(4) = sacktotal - 1
            Else
                sackchances(4) = 0
            End If
            If vDB6injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(317))
                If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(5) = sacktotal - 1
            Else
                sackchances(5) = 0
            End If
            If vLB1injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(326))
                If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(6) = sacktotal - 1
            Else
                sackchances(6) = 0
            End If
            If vLB2injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(333))
                If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(7) = sacktotal - 1
            Else
                sackchances(7) = 0
            End If
            If vLB3injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(340))
                If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(8) = sacktotal - 1
            Else
                sackchances(8) = 0
            End If
            If vLB4injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(347))
                If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(9) = sacktotal - 1
            Else
                sackchances(9) = 0
            End If
            If vLB5injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(354))
                If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(10) = sacktotal - 1
            Else
                sackchances(10) = 0
            End If
            If vLB6injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(361))
                If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(11) = sacktotal - 1
            Else
                sackchances(11) = 0
            End If
            If vDL1injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(368))
                If vraw(364) = vraw(430) Or vraw(364) = vraw(431) Or vraw(364) = vraw(432) Or vraw(364) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(12) = sacktotal - 1
            Else
                sackchances(12) = 0
            End If
            If vDL2injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(375))
                If vraw(371) = vraw(430) Or vraw(371) = vraw(431) Or vraw(371) = vraw(432) Or vraw(371) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(13) = sacktotal - 1
            Else
                sackchances(13) = 0
            End If
            If vDL3injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(382))
                If vraw(378) = vraw(430) Or vraw(378) = vraw(431) Or vraw(378) = vraw(432) Or vraw(378) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(14) = sacktotal - 1
            Else
                sackchances(14) = 0
            End If
            If vDL4injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(389))
                If vraw(385) = vraw(430) Or vraw(385) = vraw(431) Or vraw(385) = vraw(432) Or vraw(385) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(15) = sacktotal - 1
            Else
                sackchances(15) = 0
            End If
            If vDL5injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(396))
                If vraw(392) = vraw(430) Or vraw(392) = vraw(431) Or vraw(392) = vraw(432) Or vraw(392) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(16) = sacktotal - 1
            Else
                sackchances(16) = 0
            End If
            If vDL6injured = False Then
                sacktotal = sacktotal + 200 - CInt(vraw(403))
                If vraw(399) = vraw(430) Or vraw(399) = vraw(431) Or vraw(399) = vraw(432) Or vraw(399) = vraw(433) Then
                    sacktotal = sacktotal - 10
                End If
                sackchances(17) = sacktotal - 1
            Else
                sackchances(17) = 0
            End If

            ' This roll uses the same 1..sacktotal-1 range as the home-side lookup. Only the
            ' source record differs.
            Dim sacknumber As Integer = Dice.Next(1, sacktotal)
            sackerid = ""
            While sackerid = ""
                If sacknumber <= sackchances(sackcount) Then
                    Select Case sackcount
                        Case 0
                            sackerid = vraw(268)
                        Case 1
                            sackerid = vraw(277)
                        Case 2
                            sackerid = vraw(286)
                        Case 3
                            sackerid = vraw(295)
                        Case 4
                            sackerid = vraw(304)
                        Case 5
                            sackerid = vraw(313)
                        Case 6
                            sackerid = vraw(322)
                        Case 7
                            sackerid = vraw(329)
                        Case 8
                            sackerid = vraw(336)
                        Case 9
                            sackerid = vraw(343)
                        Case 10
                            sackerid = vraw(350)
                        Case 11
                            sackerid = vraw(357)
                        Case 12
                            sackerid = vraw(364)
                        Case 13
                            sackerid = vraw(371)
                        Case 14
                            sackerid = vraw(378)
                        Case 15
                            sackerid = vraw(385)
                        Case 16
                            sackerid = vraw(392)
                        Case 17
                            sackerid = vraw(399)
                    End Select
                Else
                    sackcount = sackcount + 1
                    If sackcount = 18 Then
                        sackcount = 0
                        sacknumber = Dice.Next(1, sacktotal)
                    End If
                End If
            End While
        End If
        ' The chosen id is copied to sacknames, which the text and summary lines below use as the
        ' blocker's name.
        sacknames = sackerid

        ' The kicker's stats go to the possessing side. When vposssb is visible that is the
        ' v-prefixed counters and vKdata, which is the opposite record from the one the blocker
        ' came from.
        If vposssb.Visible = True Then
            ' Distance buckets are: under 30 counts as short, over 49 counts as long, and 30 to 49
            ' inclusive counts as mid. For example, AttLength 49 is mid and 50 is long. Only the
            ' attempt counter rises, since a blocked kick is never made.
            If AttLength < 30 Then
                ' The selected kicker is matched against the five kicker id entries, which step by
                ' 9 from 223 to 259. A selection that matches none of them changes no counter.
                Select Case FGchooser.SelectedItem
                    Case vraw(223)
                        vK1shortatt += 1
                    Case vraw(232)
                        vK2shortatt += 1
                    Case vraw(241)
                        vK3shortatt += 1
                    Case vraw(250)
                        vK4shortatt += 1
                    Case vraw(259)
                        vK5shortatt += 1
                End Select
            ElseIf AttLength > 49 Then
                Select Case FGchooser.SelectedItem
                    Case vraw(223)
                        vK1longatt += 1
                    Case vraw(232)
                        vK2longatt += 1
                    Case vraw(241)
                        vK3longatt += 1
                    Case vraw(250)
                        vK4longatt += 1
                    Case vraw(259)
                        vK5longatt += 1
                End Select
            Else
                Select Case FGchooser.SelectedItem
                    Case vraw(223)
                        vK1midatt += 1
                    Case vraw(232)
                        vK2midatt += 1
                    Case vraw(241)
                        vK3midatt += 1
                    Case vraw(250)
                        vK4midatt += 1
                    Case vraw(259)
                        vK5midatt += 1
                End Select
            End If

            ' sackcount is reset here because it now serves as the row index into the kicker grid.
            sackcount = 0

            ' The loop walks the grid rows until it finds the kicker's existing row or the first
            ' blank row.
            Do Until sackcount = vKdata.RowCount
                ' A row is claimed if column 0 already holds this kicker or is empty. New kickers
                ' therefore fill the first free row, and an existing kicker keeps their row.
                If vKdata(0, sackcount).Value = FGchooser.SelectedItem Or vKdata(0, sackcount).Value = "" Then
                    ' Column 0 is written again even for an existing row, which is harmless, and
                    ' it names a newly claimed row. Columns 1–3 hold made/attempted text per
                    ' bucket, and column 4 holds the kicker's long value.
                    vKdata(0, sackcount).Value = FGchooser.SelectedItem
                    Select Case FGchooser.SelectedItem
                        Case vraw(223)
                            vKdata(1, sackcount).Value = vK1shortmade & "/" & vK1shortatt
                            vKdata(2, sackcount).Value = vK1midmade & "/" & vK1midatt
                            vKdata(3, sackcount).Value = vK1longmade & "/" & vK1longatt
                            vKdata(4, sackcount).Value = vK1long
                        Case vraw(232)
                            vKdata(1, sackcount).Value = vK2shortmade & "/" & vK2shortatt
                            vKdata(2, sackcount).Value = vK2midmade & "/" & vK2midatt
                            vKdata(3, sackcount).Value = vK2longmade & "/" & vK2longatt
                            vKdata(4, sackcount).Value = vK2long
                        Case vraw(241)
                            vKdata(1, sackcount).Value = vK3shortmade & "/" & vK3shortatt
                            vKdata(2, sackcount).Value = vK3midmade & "/" & vK3midatt
                            vKdata(3, sackcount).Value = vK3longmade & "/" & vK3longatt
                            vKdata(4, sackcount).Value = vK3long
                        Case vraw(250)
                            vKdata(1, sackcount).Value = vK4shortmade & "/" & vK4shortatt
                            vKdata(2, sackcount).Value = vK4midmade & "/" & vK4midatt
                            vKdata(3, sackcount).Value = vK4longmade & "/" & vK4longatt
                            vKdata(4, sackcount).Value = vK4long
                        Case vraw(259)
                            vKdata(1, sackcount).Value = vK5shortmade & "/" & vK5shortatt
                            vKdata(2, sackcount).Value = vK5midmade & "/" & vK5midatt
                            vKdata(3, sackcount).Value = vK5longmade & "/" & vK5longatt
                            vKdata(4, sackcount).Value = vK5long
                    End Select
                    ' Jumping to the last row index makes the increment below equal RowCount, so
                    ' the loop stops after the first claimed row. Without this, every later blank
                    ' row would also be filled.
                    sackcount = vKdata.RowCount - 1
                End If
                sackcount = sackcount + 1
            Loop
        Else
            ' This mirrors the bucket counting for the home side, using hraw kicker ids and the
            ' h-prefixed counters.
            If AttLength < 30 Then
                Select Case FGchooser.SelectedItem
                    Case hraw(223)
                        hK1shortatt += 1
                    Case hraw(232)
                        hK2shortatt += 1
                    Case hraw(241)
                        hK3shortatt += 1
                    Case hraw(250)
                        hK4shortatt += 1
                    Case hraw(259)
                        hK5shortatt += 1
                End Select
            ElseIf AttLength > 49 Then
                Select Case FGchooser.SelectedItem
                    Case hraw(223)
                        hK1longatt += 1
                    Case hraw(232)
                        hK2longatt += 1
                    Case hraw(241)
                        hK3longatt += 1
                    Case hraw(250)
                        hK4longatt += 1
                    Case hraw(259)
                        hK5longatt += 1
                End Select
            Else
                Select Case FGchooser.SelectedItem
                    Case hraw(223)
                        hK1midatt += 1
                    Case hraw(232)
                        hK2midatt += 1
                    Case hraw(241)
                        hK3midatt += 1
                    Case hraw(250)
                        hK4midatt += 1
                    Case hraw(259)
                        hK5midatt += 1
                End Select
            End If

            ' The row index is reset for the home kicker grid.
            sackcount = 0

            ' This is the same first-matching-or-blank row search as for vKdata, applied to
            ' hKdata.
            Do Until sackcount = hKdata.RowCount
                If hKdata(0, sackcount).Value = FGchooser.SelectedItem Or hKdata(0, sackcount).Value = "" Then
                    hKdata(0, sackcount).Value = FGchooser.SelectedItem
                    Select Case FGchooser.SelectedItem
                        Case hraw(223)
                            hKdata(1, sackcount).Value = hK1shortmade & "/" & hK1shortatt
                            hKdata(2, sackcount).Value = hK1midmade & "/" & hK1midatt
                            hKdata(3, sackcount).Value = hK1longmade & "/" & hK1longatt
                            hKdata(4, sackcount).Value = hK1long
                        Case hraw(232)
                            hKdata(1, sackcount).Value = hK2shortmade & "/" & hK2shortatt
                            hKdata(2, sackcount).Value = hK2midmade & "/" & hK2midatt
                            hKdata(3, sackcount).Value = hK2longmade & "/" & hK2longatt
                            hKdata(4, sackcount).Value = hK2long
                        Case hraw(241)
                            hKdata(1, sackcount).Value = hK3shortmade & "/" & hK3shortatt
                            hKdata(2, sackcount).Value = hK3midmade & "/" & hK3midatt
                            hKdata(3, sackcount).Value = hK3longmade & "/" & hK3longatt
                            hKdata(4, sackcount).Value = hK3long
                        Case hraw(250)
                            hKdata(1, sackcount).Value = hK4shortmade & "/" & hK4shortatt
                            hKdata(2, sackcount).Value = hK4midmade & "/" & hK4midatt
                            hKdata(3, sackcount).Value = hK4longmade & "/" & hK4longatt
                            hKdata(4, sackcount).Value = hK4long
                        Case hraw(259)
                            hKdata(1, sackcount).Value = hK5shortmade & "/" & hK5shortatt
                            hKdata(2, sackcount).Value = hK5midmade & "/" & hK5midatt
                            hKdata(3, sackcount).Value = hK5longmade & "/" & hK5longatt
                            hKdata(4, sackcount).Value = hK5long
                    End Select
                    ' The loop ends after the first claimed row, exactly as in the visitor loop.
                    sackcount = hKdata.RowCount - 1
                End If
                sackcount = sackcount + 1
            Loop
        End If

        ' On downs 1–3 the roll is forced to 75, so only a fourth-down block can take the "take
        ' over" branch. Any earlier down always goes to the blocked-return branch.
        If Down < 4 Then
            FinalmissblocksackPICK = 75
        End If

        ' This branch is reached only on fourth down with a roll of 1..73, about a 73% chance. The
        ' play ends here, with the defence's name in the text.
        If FinalmissblocksackPICK <= 73 Then
            ' kickerw comes from the defending record, entry 465, and the message reports that
            ' this side will take over.
            Dim kickerw As String
            If vposssb.Visible = True Then
                kickerw = hraw(465)
            Else
                kickerw = vraw(465)
            End If
            ' The whistle sounds only in this branch. The return branch below plays no whistle.
            soundwhistles()
            ' The message depends on the blocker's group within the defending record. DB ids
            ' (268–313) "came flying in off the edge", DL ids (364–399) "got a hand up", and
            ' anything else, which means the linebackers, "came over the top". VB's And binds
            ' tighter than Or, so each side's test stays grouped.
            If (vposssb.Visible = True And (sacknames = hraw(268) Or sacknames = hraw(277) Or sacknames = hraw(286) Or sacknames = hraw(295) Or sacknames = hraw(304) Or sacknames = hraw(313))) Or (hposssb.Visible = True And (sacknames = vraw(268) Or sacknames = vraw(277) Or sacknames = vraw(286) Or sacknames = vraw(295) Or sacknames = vraw(304) Or sacknames = vraw(313))) Then
                pbp.Text = sacknames & " came flying in off the edge and blocked it!  " & kickerw & " will take over!"
            ElseIf (vposssb.Visible = True And (sacknames = hraw(364) Or sacknames = hraw(371) Or sacknames = hraw(378) Or sacknames = hraw(385) Or sacknames = hraw(392) Or sacknames = hraw(399))) Or (hposssb.Visible = True And (sacknames = vraw(364) Or sacknames = vraw(371) Or sacknames = vraw(378) Or sacknames = vraw(385) Or sacknames = vraw(392) Or sacknames = vraw(399))) Then
                pbp.Text = sacknames & " got a hand up and blocked it! " & kickerw & " will take over!"
            Else
                pbp.Text = sacknames & " came over the top and blocked it!  " & kickerw & " will take over!"
            End If
            ' The text box is refreshed at once so the message is drawn before the summary work
            ' that follows.
            pbp.Refresh()
            ' Both sides append the same play line, and they differ only in the record whose entry
            ' 0 heads the following score line.
            If vposssb.Visible = True Then
                ' The spot reads "@ 50" at midfield. Otherwise it is prefixed with entry 27 of
                ' vraw or hraw, depending on whether ballonvsb is visible, followed by BallOn.
                If ballOnsb.Text = "50" Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & FGchooser.SelectedItem & " " & FGlength & " yard field goal blocked by " & sacknames)
                ElseIf ballonvsb.Visible = True Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & FGchooser.SelectedItem & " " & FGlength & " yard field goal blocked by " & sacknames)
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & FGchooser.SelectedItem & " " & FGlength & " yard field goal blocked by " & sacknames)
                End If
                ' Timeforsum runs before the score line is built, because that line includes
                ' timetosumm.
                Timeforsum()
                ' The leader's score comes first, followed by the leader's entry 27. A tie gives
                ' visitor-home order with no label. For example, vscore 10 and hscore 17 yields
                ' "17-10" plus hraw(27).
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                ' The score line is headed by hraw(0), the defending record's entry 0 when vposssb
                ' is visible, followed by the time and quarter.
                Gamesummary.AppendText(Environment.NewLine & "--- " & hraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                Gamesummary.Refresh()
                pbp.Refresh()
            Else
                ' This mirrors the summary above for the home side, with identical play and score
                ' lines.
                If ballOnsb.Text = "50" Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ 50     " & FGchooser.SelectedItem & " " & FGlength & " yard field goal blocked by " & sacknames)
                ElseIf ballonvsb.Visible = True Then
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & vraw(27) & " " & BallOn & " " & FGchooser.SelectedItem & " " & FGlength & " yard field goal blocked by " & sacknames)
                Else
                    Gamesummary.AppendText(Environment.NewLine & Down & " & " & Distancesb.Text & YLspace & "@ " & hraw(27) & " " & BallOn & " " & FGchooser.SelectedItem & " " & FGlength & " yard field goal blocked by " & sacknames)
                End If
                Timeforsum()
                If vscore > hscore Then
                    currentScore = vscore & "-" & hscore & " " & vraw(27)
                ElseIf vscore < hscore Then
                    currentScore = hscore & "-" & vscore & " " & hraw(27)
                Else
                    currentScore = vscore & "-" & hscore
                End If
                ' The home-side score line is headed by vraw(0), again the defending record's
                ' entry 0.
                Gamesummary.AppendText(Environment.NewLine & "--- " & vraw(0) & " @ " & timetosumm & " (" & qtr & "Q) " & currentScore & " ---")
                Gamesummary.Refresh()
                pbp.Refresh()
            End If
            ' This injury roll spans 1..10, and only a 3 counts, a 1-in-10 chance.
            Dim injuryx As Integer = Dice.Next(1, 11)
            ' The kicker is hurt only if the possessing side has no-injury not set to 1, the roll
            ' is 3 and more than one kicker is active. With a single active kicker the play simply
            ' ends.
            If vposssb.Visible = True And vNoinjury <> 1 And injuryx = 3 And vKactive > 1 Or hposssb.Visible = True And hNoinjury <> 1 And injuryx = 3 And hKactive > 1 Then
                KickerIsHurt = True
            Else
                ' KickerIsHurt and FinalmissedFGEND are mutually exclusive here, so exactly one
                ' end-of-play flag is raised.
                FinalmissedFGEND = True
            End If
        Else
            ' kickerw is filled from entry 465 as above but is not used in this branch's text.
            Dim kickerw As String = ""
            If vposssb.Visible = True Then
                kickerw = hraw(465)
            Else
                kickerw = vraw(465)
            End If
            ' The blocker messages follow the same DB, DL and linebacker grouping as above, but
            ' drop the "will take over" clause because play continues.
            If (vposssb.Visible = True And (sacknames = hraw(268) Or sacknames = hraw(277) Or sacknames = hraw(286) Or sacknames = hraw(295) Or sacknames = hraw(304) Or sacknames = hraw(313))) Or (hposssb.Visible = True And (sacknames = vraw(268) Or sacknames = vraw(277) Or sacknames = vraw(286) Or sacknames = vraw(295) Or sacknames = vraw(304) Or sacknames = vraw(313))) Then
                pbp.Text = sacknames & " came flying in off the edge and blocked it! "
            ElseIf (vposssb.Visible = True And (sacknames = hraw(364) Or sacknames = hraw(371) Or sacknames = hraw(378) Or sacknames = hraw(385) Or sacknames = hraw(392) Or sacknames = hraw(399))) Or (hposssb.Visible = True And (sacknames = vraw(364) Or sacknames = vraw(371) Or sacknames = vraw(378) Or sacknames = vraw(385) Or sacknames = vraw(392) Or sacknames = vraw(399))) Then
                pbp.Text = sacknames & " got a hand up and blocked it! "
            Else
                pbp.Text = sacknames & " came over the top and blocked it! "
            End If
            pbp.Refresh()
            ' The play-type label is stored for whoever handles the blocked return. The leading
            ' and trailing spaces are part of the value.
            puntORFG = " field goal "
            ' This branch raises blockedpuntreturn instead of an end flag. No summary line, score
            ' line or injury roll is written here.
            blockedpuntreturn = True
        End If
    End Sub

End Class
