Option Explicit On

Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Recomputes four ratings for each team from the starting lineup. Run and pass defense come
    ''' from the DB, LB and DL entries; run and pass offense come from the QB, the rushing and
    ''' receiving slots and the offensive line. Each rating is a weighted sum divided by fixed
    ''' constants chosen so that every attribute at 70 yields exactly 70. Each is then rounded, held
    ''' between 70 and 100, and written to its label. The four blocks share variables, so each block
    ''' resets them before use.
    ''' </summary>
    Public Sub RecalculateDefenses()
        Dim old As Integer = 0
        Dim nlD As Integer = 0

        'DEFENSES

        'DEF2

        Dim rdDEF As Decimal
        ' Healthy matches add weighted attributes and injured matches add fixed 70-based amounts.
        ' No step on the defensive side subtracts a constant. After the last DL check each total
        ' holds the weighted sum for the vraw team, ready for the formation divisors.
        rdDEF = 0
        Dim rpDEF As Decimal
        rpDEF = 0
        rdDEF = 0
        rpDEF = 0

        nlD = 0
        ' i collects one DB attribute and one DL attribute per counted player, and j collects one
        ' DB attribute. Both are divided by their player counts before scaling, so they act as
        ' averages folded into the totals.
        Dim i As Integer = 0
        Dim j As Integer = 0

        ' A DB counts only when its slot value vraw(268) equals one of vraw(423) to vraw(426). A
        ' DB matching none of them adds nothing, and his injury flag is then never read. Two DBs
        ' can match the same entry, and both are counted.
        If vDB1injured = False And (vraw(268) = vraw(423) Or
                vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or
                vraw(268) = vraw(426)) Then
            ' vraw(269) carries weight 5 in rdDEF. vraw(270) goes into j and vraw(271) into i
            ' unweighted; j and i are averaged in at the end. CInt raises an exception if a field
            ' does not hold a number, which ends the method with only the labels already written
            ' updated.
            rdDEF = rdDEF + (CInt(vraw(269)) * 5)
            ' j feeds only rpDEF, through the j/4 term after the DL checks, while i feeds only
            ' rdDEF, through i/8 or i/7. For example, a healthy first DB with 80, 75 and 90 in
            ' vraw(269), vraw(270) and vraw(271) adds 400 to rdDEF, 75 to j and 90 to i.
            j = j + CInt(vraw(270))
            i = i + CInt(vraw(271))
        ElseIf vDB1injured = True And (vraw(268) = vraw(423) Or
             vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or
             vraw(268) = vraw(426)) Then
            ' An injured starter still counts, scored as if every attribute were 70: 70×5 = 350
            ' into rdDEF and 70 into each of j and i. The number of counted players therefore
            ' stays the same, which the fixed divisors below depend on.
            rdDEF = rdDEF + 350
            ' The fixed baseline replaces the player's real values, so an injury can raise or
            ' lower the rating. If the first DB has 90 in vraw(269), marking him injured swaps 450
            ' for 350 in rdDEF. That takes about 100/37 ≈ 2.7 points off a 4-3 rating from that
            ' field alone, before rounding.
            j = j + 70
            i = i + 70
        End If
        ' The second DB repeats the first one's layout nine fields further on: name at vraw(277),
        ' then the weight-5 field, the j field and the i field. DB3 to DB6 keep the nine-field
        ' step, from vraw(286) up to vraw(313).
        If vDB2injured = False And (vraw(277) = vraw(423) Or
                vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or
                vraw(277) = vraw(426)) Then
            ' For example, 85 in vraw(278) adds 425 to rdDEF, worth 425/37 ≈ 11.5 points of a 4-3
            ' rating. One point in this field moves the 4-3 rdDEF by 5/37 ≈ 0.14.
            rdDEF = rdDEF + (CInt(vraw(278)) * 5)
            j = j + CInt(vraw(279))
            i = i + CInt(vraw(280))
        ElseIf vDB2injured = True And (vraw(277) = vraw(423) Or
            vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or
            vraw(277) = vraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        ' Each DB has its own If rather than an ElseIf, so all six are tested independently. The
        ' number of matches, not the roster order, decides how much is added. A DB counted here
        ' also adds one value to each of i and j, which ties the i/8 and j/4 averages to the DB
        ' count.
        If vDB3injured = False And (vraw(286) = vraw(423) Or
                vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or
                vraw(286) = vraw(426)) Then
            rdDEF = rdDEF + (CInt(vraw(287)) * 5)
            j = j + CInt(vraw(288))
            i = i + CInt(vraw(289))
        ElseIf vDB3injured = True And (vraw(286) = vraw(423) Or
            vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or
            vraw(286) = vraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        If vDB4injured = False And (vraw(295) = vraw(423) Or
               vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or
               vraw(295) = vraw(426)) Then
            rdDEF = rdDEF + (CInt(vraw(296)) * 5)
            j = j + CInt(vraw(297))
            i = i + CInt(vraw(298))
        ElseIf vDB4injured = True And (vraw(295) = vraw(423) Or
               vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or
               vraw(295) = vraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        ' A fifth or sixth DB who matches a depth entry pushes the sums past the four DBs the
        ' divisors expect. In a 4-3 with every attribute at 70, a fifth match gives rdDEF 2870 and
        ' i 630, so (2870 + 78.75)/37 ≈ 79.7, shown as 80. j becomes 350, and rpDEF (1260 +
        ' 87.5)/19 ≈ 70.9, shown as 71.
        If vDB5injured = False And (vraw(304) = vraw(423) Or
                vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or
                vraw(304) = vraw(426)) Then
            rdDEF = rdDEF + (CInt(vraw(305)) * 5)
            j = j + CInt(vraw(306))
            i = i + CInt(vraw(307))
        ElseIf vDB5injured = True And (vraw(304) = vraw(423) Or
                vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or
                vraw(304) = vraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        ' vraw(313) is the last DB name tested. With every counted DB at 70, rdDEF now holds 350
        ' per counted DB, and i and j each hold 70 per counted DB, which the formation divisors
        ' rely on.
        If vDB6injured = False And (vraw(313) = vraw(423) Or
                vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or
                vraw(313) = vraw(426)) Then
            rdDEF = rdDEF + (CInt(vraw(314)) * 5)
            j = j + CInt(vraw(315))
            i = i + CInt(vraw(316))
        ElseIf vDB6injured = True And (vraw(313) = vraw(423) Or
            vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or
            vraw(313) = vraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        ' LBs are matched against vraw(427), vraw(428), vraw(429) and vraw(433). vraw(433) is also
        ' in the DL list below, which is how the player counts differ between the two formation
        ' branches.
        If vLB1injured = False And (vraw(322) = vraw(427) Or
            vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or
                vraw(322) = vraw(433)) Then
            ' For an LB, vraw(323) and vraw(325) each carry weight 2 in rdDEF, and vraw(324)
            ' carries weight 2 in rpDEF. An LB adds nothing to i or j.
            rdDEF = rdDEF + (CInt(vraw(323)) * 2) +
                    (CInt(vraw(325)) * 2)
            ' For example, an LB with 80, 90 and 60 in vraw(323), vraw(324) and vraw(325) adds 160
            ' + 120 = 280 to rdDEF and 180 to rpDEF. The middle field is the one that reaches
            ' rpDEF; the outer two reach rdDEF.
            rpDEF = rpDEF + (CInt(vraw(324)) * 2)
        ElseIf vLB1injured = True And (vraw(322) = vraw(427) Or
            vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or
                vraw(322) = vraw(433)) Then
            ' Injured LB: 2×70 + 2×70 = 280 into rdDEF and 2×70 = 140 into rpDEF, matching the
            ' healthy weights.
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        ' LB names step by seven fields, from vraw(322) and vraw(329) on to vraw(357), each
        ' followed by three attributes at offsets 1, 2 and 3. Each LB has its own If, so several
        ' LBs can match and each adds its share.
        If vLB2injured = False And (vraw(329) = vraw(427) Or
            vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or
                vraw(329) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(330)) * 2) +
                    (CInt(vraw(332)) * 2)
            rpDEF = rpDEF + (CInt(vraw(331)) * 2)
        ElseIf vLB2injured = True And (vraw(329) = vraw(427) Or
            vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or
                vraw(329) = vraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        ' The third LB follows the same offsets from vraw(336). Matching is by equality with the
        ' depth entries, so an LB whose name appears in none of vraw(427) to vraw(429) or
        ' vraw(433) adds nothing to either total.
        If vLB3injured = False And (vraw(336) = vraw(427) Or
            vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or
                vraw(336) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(337)) * 2) +
                    (CInt(vraw(339)) * 2)
            rpDEF = rpDEF + (CInt(vraw(338)) * 2)
        ElseIf vLB3injured = True And (vraw(336) = vraw(427) Or
            vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or
                vraw(336) = vraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        ' In the non-4-3 branch the divisors expect four LBs. Take only three LB matches and three
        ' DL, all at 70: rdDEF is 2450 and rpDEF is 1050. That gives (2450 + 70)/40 = 63 and (1050
        ' + 70)/18 ≈ 62.2, both raised to 70 by the clamp.
        If vLB4injured = False And (vraw(343) = vraw(427) Or
            vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or
                vraw(343) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(344)) * 2) +
                    (CInt(vraw(346)) * 2)
            rpDEF = rpDEF + (CInt(vraw(345)) * 2)
        ElseIf vLB4injured = True And (vraw(343) = vraw(427) Or
            vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or
                vraw(343) = vraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        ' The fifth and sixth LB checks run whatever the formation. An extra match is added in
        ' full and raises both totals above their calibrated values.
        If vLB5injured = False And (vraw(350) = vraw(427) Or
            vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or
                vraw(350) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(351)) * 2) +
                    (CInt(vraw(353)) * 2)
            rpDEF = rpDEF + (CInt(vraw(352)) * 2)
        ElseIf vLB5injured = True And (vraw(350) = vraw(427) Or
            vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or
                vraw(350) = vraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        If vLB6injured = False And (vraw(357) = vraw(427) Or
            vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or
                vraw(357) = vraw(433)) Then
            ' Healthy LB6 uses vraw(358) and vraw(360) for rdDEF and vraw(359) for rpDEF, the same
            ' offsets 1, 3 and 2 as the other LBs.
            rdDEF = rdDEF + (CInt(vraw(358)) * 2) +
                    (CInt(vraw(360)) * 2)
            rpDEF = rpDEF + (CInt(vraw(359)) * 2)
        ElseIf vLB6injured = True And (vraw(357) = vraw(427) Or
            vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or
                vraw(357) = vraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        ' DL are matched against vraw(430) to vraw(433). vraw(367) goes into rdDEF with weight 1,
        ' vraw(366) into rpDEF with weight 3, and vraw(365) into i.
        If vDL1injured = False And (vraw(364) = vraw(430) Or
                vraw(364) = vraw(431) Or vraw(364) = vraw(432) Or
                vraw(364) = vraw(433)) Then
            ' For example, a healthy DL with 75, 85 and 90 in vraw(365), vraw(366) and vraw(367)
            ' adds 90 to rdDEF, 255 to rpDEF and 75 to i. In a 4-3, one point in the weight-3
            ' field moves rpDEF by 3/19 ≈ 0.16. That is more than one point in a DB's weight-5
            ' field moves rdDEF.
            rdDEF = rdDEF + (CInt(vraw(367)))
            rpDEF = rpDEF + (CInt(vraw(366)) * 3)
            i = i + CInt(vraw(365))
        ElseIf vDL1injured = True And (vraw(364) = vraw(430) Or
            vraw(364) = vraw(431) Or vraw(364) = vraw(432) Or
                vraw(364) = vraw(433)) Then
            ' Injured DL: 70 into rdDEF, 3×70 = 210 into rpDEF, and 70 into i, mirroring the
            ' healthy weights.
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        ' DL names step by seven fields, from vraw(364) to vraw(399). As with the LBs, each DL has
        ' its own If. A DL whose name equals vraw(433) is counted here, while an LB with that name
        ' is counted in the LB checks.
        If vDL2injured = False And (vraw(371) = vraw(430) Or
                vraw(371) = vraw(431) Or vraw(371) = vraw(432) Or
                vraw(371) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(374)))
            rpDEF = rpDEF + (CInt(vraw(373)) * 3)
            i = i + CInt(vraw(372))
        ElseIf vDL2injured = True And (vraw(371) = vraw(430) Or
            vraw(371) = vraw(431) Or vraw(371) = vraw(432) Or
                vraw(371) = vraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        ' DL3 uses vraw(379) for i, vraw(380) for rpDEF and vraw(381) for rdDEF, offsets 1, 2 and
        ' 3 from its name.
        If vDL3injured = False And (vraw(378) = vraw(430) Or
                vraw(378) = vraw(431) Or vraw(378) = vraw(432) Or
                vraw(378) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(381)))
            rpDEF = rpDEF + (CInt(vraw(380)) * 3)
            i = i + CInt(vraw(379))
        ElseIf vDL3injured = True And (vraw(378) = vraw(430) Or
            vraw(378) = vraw(431) Or vraw(378) = vraw(432) Or
                vraw(378) = vraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        ' A DL counted here adds one value to i. For the i term to act as a plain average, the DL
        ' count plus the DB count must equal the 8 or 7 used in i/8 and i/7.
        If vDL4injured = False And (vraw(385) = vraw(430) Or
                vraw(385) = vraw(431) Or vraw(385) = vraw(432) Or
                vraw(385) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(388)))
            rpDEF = rpDEF + (CInt(vraw(387)) * 3)
            i = i + CInt(vraw(386))
        ElseIf vDL4injured = True And (vraw(385) = vraw(430) Or
            vraw(385) = vraw(431) Or vraw(385) = vraw(432) Or
                vraw(385) = vraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        If vDL5injured = False And (vraw(392) = vraw(430) Or
                vraw(392) = vraw(431) Or vraw(392) = vraw(432) Or
                vraw(392) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(395)))
            rpDEF = rpDEF + (CInt(vraw(394)) * 3)
            i = i + CInt(vraw(393))
        ElseIf vDL5injured = True And (vraw(392) = vraw(430) Or
            vraw(392) = vraw(431) Or vraw(392) = vraw(432) Or
                vraw(392) = vraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        ' vraw(399) is the last DL name tested. The formation check that follows uses fixed
        ' divisors, and no count of matched players is kept. The divisors therefore do not adjust
        ' when more or fewer players are counted than the formation expects.
        If vDL6injured = False And (vraw(399) = vraw(430) Or
                vraw(399) = vraw(431) Or vraw(399) = vraw(432) Or
                vraw(399) = vraw(433)) Then
            rdDEF = rdDEF + (CInt(vraw(402)))
            rpDEF = rpDEF + (CInt(vraw(401)) * 3)
            i = i + CInt(vraw(400))
        ElseIf vDL6injured = True And (vraw(399) = vraw(430) Or
            vraw(399) = vraw(431) Or vraw(399) = vraw(432) Or
                vraw(399) = vraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        ' Only the exact text "4-3" selects the first set of divisors. Any other value of
        ' vraw(408), including a different spelling or spacing, falls to the Else branch.
        If vraw(408) = "4-3" Then
            ' Calibration for "4-3": with four DB, three LB and four DL counted, and every
            ' attribute at 70, rdDEF is 4×350 + 3×280 + 4×70 = 2520, and i is 8×70 = 560. That
            ' gives (2520 + 560/8) / 37 = 2590 / 37 = 70. Every attribute at 100 gives 100 the
            ' same way. The 8 in i/8 is the four DB plus the four DL that feed i, so changing how
            ' many players are counted needs new divisors.
            rdDEF = Math.Round(((rdDEF) + (i / 8)) / 37)

            ' With three LB and four DL at 70, rpDEF is 3×140 + 4×210 = 1260, and j is 4×70 = 280.
            ' That gives (1260 + 280/4) / 19 = 1330 / 19 = 70. The 4 in j/4 is the four DB that
            ' feed j.
            rpDEF = Math.Round(((rpDEF) + (j / 4)) / 19)
        Else
            ' Calibration for every other formation: with four DB, four LB and three DL at 70,
            ' rdDEF is 1400 + 1120 + 210 = 2730, and i is 7×70 = 490. That gives (2730 + 70) / 40
            ' = 70. The 7 is four DB plus three DL.
            rdDEF = Math.Round(((rdDEF) + (i / 7)) / 40)

            ' With four LB and three DL at 70, rpDEF is 4×140 + 3×210 = 1190. That gives (1190 +
            ' 280/4) / 18 = 1260 / 18 = 70.
            rpDEF = Math.Round(((rpDEF) + (j / 4)) / 18)
        End If


        ' Clamped after rounding, so the label always gets a whole number from 70 to 100, however
        ' many players matched.
        If rdDEF > 100 Then
            ' Both clamps act on the already rounded value. Take a 4-3 with only three DBs counted
            ' and every attribute at 70: rdDEF is 2170 and i is 490. Then (2170 + 61.25)/37 ≈ 60.3
            ' rounds to 60 and is raised here to 70.
            rdDEF = 100
        ElseIf rdDEF < 70 Then
            rdDEF = 70
        End If
        ' rpDEF is clamped separately from rdDEF. In that same three-DB case j drops to 210,
        ' giving (1260 + 52.5)/19 ≈ 69.1. That rounds to 69 and is raised to 70, so both labels
        ' show the floor.
        If rpDEF > 100 Then
            rpDEF = 100
        ElseIf rpDEF < 70 Then
            rpDEF = 70
        End If

        ' rpDEF is written to vrdSTAR and rdDEF to vpdSTAR. The hraw side uses the same pairing at
        ' hrdSTAR and hpdSTAR, so the two teams stay comparable.
        vrdSTAR.Text = CInt(rpDEF)
        ' Both values are written before the hraw block starts, because that block reuses rdDEF
        ' and rpDEF and resets them to zero. CInt receives a whole number here, since Math.Round
        ' ran before the clamp.
        vpdSTAR.Text = CInt(rdDEF)

        'DEF1

        rdDEF = 0
        ' Both totals and both averages must be zeroed here. Otherwise the hraw side would start
        ' from the vraw side's sums and its scaling below would be wrong.
        rpDEF = 0

        nlD = 0
        ' Take an all-70 hraw 4-3 side. Without this reset, i would start from the vraw side's 560
        ' and end at 1120. Then 1120/8 = 140, and (2520 + 140)/37 ≈ 71.9 would show 72 instead of
        ' 70.
        i = 0
        j = 0

        ' Same scoring as the vraw block above, using hraw and the h-prefixed injury flags, with
        ' identical slot indexes, weights and baselines.
        If hDB1injured = False And (hraw(268) = hraw(423) Or
                hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or
                hraw(268) = hraw(426)) Then
            ' hraw uses exactly the vraw indexes and weights. A change to an index, weight or
            ' baseline in one block has to be made in the other as well for both teams to be rated
            ' the same way. For example, 85 in hraw(269) adds 425 to rdDEF, as it would on the
            ' vraw side.
            rdDEF = rdDEF + (CInt(hraw(269)) * 5)
            j = j + CInt(hraw(270))
            i = i + CInt(hraw(271))
        ElseIf hDB1injured = True And (hraw(268) = hraw(423) Or
               hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or
               hraw(268) = hraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        If hDB2injured = False And (hraw(277) = hraw(423) Or
                hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or
                hraw(277) = hraw(426)) Then
            rdDEF = rdDEF + (CInt(hraw(278)) * 5)
            j = j + CInt(hraw(279))
            i = i + CInt(hraw(280))
        ElseIf hDB2injured = True And (hraw(277) = hraw(423) Or
               hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or
               hraw(277) = hraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        If hDB3injured = False And (hraw(286) = hraw(423) Or
                hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or
                hraw(286) = hraw(426)) Then
            rdDEF = rdDEF + (CInt(hraw(287)) * 5)
            j = j + CInt(hraw(288))
            i = i + CInt(hraw(289))
        ElseIf hDB3injured = True And (hraw(286) = hraw(423) Or
               hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or
               hraw(286) = hraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        If hDB4injured = False And (hraw(295) = hraw(423) Or
                hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or
                hraw(295) = hraw(426)) Then
            rdDEF = rdDEF + (CInt(hraw(296)) * 5)
            j = j + CInt(hraw(297))
            i = i + CInt(hraw(298))
        ElseIf hDB4injured = True And (hraw(295) = hraw(423) Or
               hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or
               hraw(295) = hraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        ' The hraw checks read the h-prefixed injury flags and the vraw checks read the v-prefixed
        ' ones. Marking one team's DB injured therefore changes only that team's rating.
        If hDB5injured = False And (hraw(304) = hraw(423) Or
                hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or
                hraw(304) = hraw(426)) Then
            rdDEF = rdDEF + (CInt(hraw(305)) * 5)
            j = j + CInt(hraw(306))
            i = i + CInt(hraw(307))
        ElseIf hDB5injured = True And (hraw(304) = hraw(423) Or
                  hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or
                  hraw(304) = hraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        If hDB6injured = False And (hraw(313) = hraw(423) Or
                hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or
                hraw(313) = hraw(426)) Then
            rdDEF = rdDEF + (CInt(hraw(314)) * 5)
            j = j + CInt(hraw(315))
            i = i + CInt(hraw(316))
        ElseIf hDB6injured = True And (hraw(313) = hraw(423) Or
               hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or
               hraw(313) = hraw(426)) Then
            rdDEF = rdDEF + 350
            j = j + 70
            i = i + 70
        End If
        ' The hraw LBs are matched against hraw(427) to hraw(429) and hraw(433). An hraw LB with
        ' 70 in each field adds 280 to rdDEF and 140 to rpDEF, exactly what the injured branch
        ' adds. Only values away from 70 separate the two branches' results.
        If hLB1injured = False And (hraw(322) = hraw(427) Or
            hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or
                hraw(322) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(323)) * 2) +
                    (CInt(hraw(325)) * 2)
            rpDEF = rpDEF + (CInt(hraw(324)) * 2)
        ElseIf hLB1injured = True And (hraw(322) = hraw(427) Or
            hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or
                hraw(322) = hraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        If hLB2injured = False And (hraw(329) = hraw(427) Or
            hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or
                hraw(329) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(330)) * 2) +
                    (CInt(hraw(332)) * 2)
            rpDEF = rpDEF + (CInt(hraw(331)) * 2)
        ElseIf hLB2injured = True And (hraw(329) = hraw(427) Or
            hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or
                hraw(329) = hraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        If hLB3injured = False And (hraw(336) = hraw(427) Or
            hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or
                hraw(336) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(337)) * 2) +
                    (CInt(hraw(339)) * 2)
            rpDEF = rpDEF + (CInt(hraw(338)) * 2)
        ElseIf hLB3injured = True And (hraw(336) = hraw(427) Or
            hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or
                hraw(336) = hraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        If hLB4injured = False And (hraw(343) = hraw(427) Or
            hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or
                hraw(343) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(344)) * 2) +
                    (CInt(hraw(346)) * 2)
            rpDEF = rpDEF + (CInt(hraw(345)) * 2)
        ElseIf hLB4injured = True And (hraw(343) = hraw(427) Or
            hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or
                hraw(343) = hraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        If hLB5injured = False And (hraw(350) = hraw(427) Or
            hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or
                hraw(350) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(351)) * 2) +
                    (CInt(hraw(353)) * 2)
            rpDEF = rpDEF + (CInt(hraw(352)) * 2)
        ElseIf hLB5injured = True And (hraw(350) = hraw(427) Or
            hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or
                hraw(350) = hraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        If hLB6injured = False And (hraw(357) = hraw(427) Or
            hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or
                hraw(357) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(358)) * 2) +
                    (CInt(hraw(360)) * 2)
            rpDEF = rpDEF + (CInt(hraw(359)) * 2)
        ElseIf hLB6injured = True And (hraw(357) = hraw(427) Or
            hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or
                hraw(357) = hraw(433)) Then
            rdDEF = rdDEF + 280
            rpDEF = rpDEF + 140
        End If
        ' The hraw DL checks mirror the vraw ones: hraw(367) goes into rdDEF with weight 1,
        ' hraw(366) into rpDEF with weight 3, and hraw(365) into i. A healthy DL with all 70s adds
        ' exactly what the injured branch adds.
        If hDL1injured = False And (hraw(364) = hraw(430) Or
                hraw(364) = hraw(431) Or hraw(364) = hraw(432) Or
                hraw(364) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(367)))
            rpDEF = rpDEF + (CInt(hraw(366)) * 3)
            i = i + CInt(hraw(365))
        ElseIf hDL1injured = True And (hraw(364) = hraw(430) Or
               hraw(364) = hraw(431) Or hraw(364) = hraw(432) Or
                hraw(364) = hraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        If hDL2injured = False And (hraw(371) = hraw(430) Or
                hraw(371) = hraw(431) Or hraw(371) = hraw(432) Or
                hraw(371) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(374)))
            rpDEF = rpDEF + (CInt(hraw(373)) * 3)
            i = i + CInt(hraw(372))
        ElseIf hDL2injured = True And (hraw(371) = hraw(430) Or
               hraw(371) = hraw(431) Or hraw(371) = hraw(432) Or
                hraw(371) = hraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        If hDL3injured = False And (hraw(378) = hraw(430) Or
                hraw(378) = hraw(431) Or hraw(378) = hraw(432) Or
                hraw(378) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(381)))
            rpDEF = rpDEF + (CInt(hraw(380)) * 3)
            i = i + CInt(hraw(379))
        ElseIf hDL3injured = True And (hraw(378) = hraw(430) Or
               hraw(378) = hraw(431) Or hraw(378) = hraw(432) Or
                hraw(378) = hraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        If hDL4injured = False And (hraw(385) = hraw(430) Or
                hraw(385) = hraw(431) Or hraw(385) = hraw(432) Or
                hraw(385) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(388)))
            rpDEF = rpDEF + (CInt(hraw(387)) * 3)
            i = i + CInt(hraw(386))
        ElseIf hDL4injured = True And (hraw(385) = hraw(430) Or
               hraw(385) = hraw(431) Or hraw(385) = hraw(432) Or
                hraw(385) = hraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        If hDL5injured = False And (hraw(392) = hraw(430) Or
                hraw(392) = hraw(431) Or hraw(392) = hraw(432) Or
                hraw(392) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(395)))
            rpDEF = rpDEF + (CInt(hraw(394)) * 3)
            i = i + CInt(hraw(393))
        ElseIf hDL5injured = True And (hraw(392) = hraw(430) Or
               hraw(392) = hraw(431) Or hraw(392) = hraw(432) Or
                hraw(392) = hraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        ' This is the last hraw DL check. After it, rdDEF, rpDEF, i and j hold only hraw sums,
        ' because all four were reset before the hraw DB checks.
        If hDL6injured = False And (hraw(399) = hraw(430) Or
                hraw(399) = hraw(431) Or hraw(399) = hraw(432) Or
                hraw(399) = hraw(433)) Then
            rdDEF = rdDEF + (CInt(hraw(402)))
            rpDEF = rpDEF + (CInt(hraw(401)) * 3)
            i = i + CInt(hraw(400))
        ElseIf hDL6injured = True And (hraw(399) = hraw(430) Or
               hraw(399) = hraw(431) Or hraw(399) = hraw(432) Or
                hraw(399) = hraw(433)) Then
            rdDEF = rdDEF + 70
            rpDEF = rpDEF + 210
            i = i + 70
        End If
        ' The formation is read from hraw(408), so each team is scaled by its own formation, not
        ' the other's.
        If hraw(408) = "4-3" Then
            ' Each team picks its divisors from its own formation field. If hraw(408) is "4-3" and
            ' vraw(408) is not, the hraw rdDEF uses i/8 and 37 while the vraw one used i/7 and 40.
            ' An all-70 team of the expected shape still reaches 70 on both.
            rdDEF = Math.Round(((rdDEF) + (i / 8)) / 37)
            ' The j/4 term is the same in both branches, since both formations expect four DBs.
            ' Only the rpDEF divisor changes: 19 for three LB plus four DL, and 18 for four LB
            ' plus three DL.
            rpDEF = Math.Round(((rpDEF) + (j / 4)) / 19)
        Else
            ' For a non-4-3 hraw side with every attribute at 100, rdDEF is 2000 + 1600 + 300 =
            ' 3900 and i/7 is 100, so 4000/40 = 100.
            rdDEF = Math.Round(((rdDEF) + (i / 7)) / 40)
            rpDEF = Math.Round(((rpDEF) + (j / 4)) / 18)
        End If


        ' With the expected player counts, each divisor equals the sum of the weights it covers,
        ' so the result is a weighted average of the attributes. The rating can pass 100 only when
        ' players are over-counted or an attribute is above 100. It can fall below 70 only when
        ' players are missing or an attribute is below 70.
        If rdDEF > 100 Then
            rdDEF = 100
        ElseIf rdDEF < 70 Then
            rdDEF = 70
        End If
        If rpDEF > 100 Then
            rpDEF = 100
        ElseIf rpDEF < 70 Then
            rpDEF = 70
        End If

        ' The same label pairing as for the vraw side: rpDEF to hrdSTAR and rdDEF to hpdSTAR.
        hrdSTAR.Text = CInt(rpDEF)
        ' hpdSTAR receives the hraw rdDEF. rdDEF and rpDEF are not read again after this; the
        ' offense section below works with rcD and rcP alone.
        hpdSTAR.Text = CInt(rdDEF)

        'OFFENSES

        'OFF 2

        old = 0

        ' In the vraw block below, rcP collects the passing side (receivers and QB passing) and
        ' rcD the rushing side. The hraw block uses the two variables the other way round.
        Dim rcD, rcP As Decimal
        ' rcD and rcP are Decimal, so the divisions by 7 and 12 keep their fractions until
        ' Math.Round. For example, a rushing total of 511 gives 73 exactly, and 514 gives 73.43,
        ' shown as 73.
        rcD = 0
        rcP = 0

        ' Receiver slots vraw(413), vraw(414) and vraw(415) are weighted 3, 2 and 1. Each is
        ' matched by name against the RB entries vraw(60) to vraw(104) and the WR entries
        ' vraw(115) to vraw(192), which sit 11 fields apart. The attribute used is 5 fields after
        ' the name, so vraw(60) pairs with vraw(65).
        If (vraw(413) = vraw(60)) Then
            If vRB1injured = False Then
                ' For example, a healthy RB1 in the top receiver slot with 82 in vraw(65) adds 246
                ' to rcP. The ElseIf chain stops at the first roster name equal to vraw(413). If
                ' two roster entries carry the same name, the earlier one is used.
                rcP = rcP + (CInt(vraw(65)) * 3)
            Else
                ' Injured receiver in the weight-3 slot: 3×70 = 210.
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(71)) Then
            ' The RB names sit at vraw(60), vraw(71), vraw(82), vraw(93) and vraw(104). Each one's
            ' receiving field is five fields on, here vraw(76) for vraw(71), and each RB has its
            ' own injury flag.
            If vRB2injured = False Then
                rcP = rcP + (CInt(vraw(76)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(82)) Then
            If vRB3injured = False Then
                rcP = rcP + (CInt(vraw(87)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(93)) Then
            If vRB4injured = False Then
                rcP = rcP + (CInt(vraw(98)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(104)) Then
            If vRB5injured = False Then
                rcP = rcP + (CInt(vraw(109)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(115)) Then
            ' The WR names follow in the same chain, from vraw(115) to vraw(192), with receiving
            ' fields vraw(120) to vraw(197). If vraw(413) equals none of the thirteen names, rcP
            ' gets nothing for this slot.
            If vWR1injured = False Then
                rcP = rcP + (CInt(vraw(120)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(126)) Then
            If vWR2injured = False Then
                rcP = rcP + (CInt(vraw(131)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(137)) Then
            If vWR3injured = False Then
                rcP = rcP + (CInt(vraw(142)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(148)) Then
            If vWR4injured = False Then
                rcP = rcP + (CInt(vraw(153)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(159)) Then
            If vWR5injured = False Then
                rcP = rcP + (CInt(vraw(164)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(170)) Then
            If vWR6injured = False Then
                rcP = rcP + (CInt(vraw(175)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(181)) Then
            If vWR7injured = False Then
                rcP = rcP + (CInt(vraw(186)) * 3)
            Else
                rcP = rcP + 210
            End If
        ElseIf (vraw(413) = vraw(192)) Then
            If vWR8injured = False Then
                ' Suppose the top slot matches no one and everything else is at 90. rcP ends at
                ' 2×90 + 90 + 6×90 = 810, and 810/12 = 67.5 rounds to the even 68, then rises to
                ' 70 at the clamp. No baseline replaces the missing weight-3 share.
                rcP = rcP + (CInt(vraw(197)) * 3)
            Else
                rcP = rcP + 210
            End If
        End If


        ' Second receiver slot, weight 2; injured is 2×70 = 140.
        If (vraw(414) = vraw(60)) Then
            If vRB1injured = False Then
                ' Weight 2 here, so a healthy receiver with 82 adds 164. The three slot checks are
                ' separate If blocks, so a player named in more than one receiver slot is added in
                ' each, with that slot's weight.
                rcP = rcP + (CInt(vraw(65)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(71)) Then
            If vRB2injured = False Then
                rcP = rcP + (CInt(vraw(76)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(82)) Then
            If vRB3injured = False Then
                rcP = rcP + (CInt(vraw(87)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(93)) Then
            If vRB4injured = False Then
                rcP = rcP + (CInt(vraw(98)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(104)) Then
            If vRB5injured = False Then
                rcP = rcP + (CInt(vraw(109)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(115)) Then
            ' WR1 in the second slot uses the same receiving field vraw(120) as in the top slot,
            ' only with weight 2 or the 140 baseline.
            If vWR1injured = False Then
                rcP = rcP + (CInt(vraw(120)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(126)) Then
            If vWR2injured = False Then
                rcP = rcP + (CInt(vraw(131)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(137)) Then
            If vWR3injured = False Then
                rcP = rcP + (CInt(vraw(142)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(148)) Then
            If vWR4injured = False Then
                rcP = rcP + (CInt(vraw(153)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(159)) Then
            If vWR5injured = False Then
                rcP = rcP + (CInt(vraw(164)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(170)) Then
            If vWR6injured = False Then
                rcP = rcP + (CInt(vraw(175)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(181)) Then
            If vWR7injured = False Then
                rcP = rcP + (CInt(vraw(186)) * 2)
            Else
                rcP = rcP + 140
            End If
        ElseIf (vraw(414) = vraw(192)) Then
            If vWR8injured = False Then
                rcP = rcP + (CInt(vraw(197)) * 2)
            Else
                rcP = rcP + 140
            End If
        End If


        ' Third receiver slot, weight 1; injured is 70.
        If (vraw(415) = vraw(60)) Then
            If vRB1injured = False Then
                ' The weight-1 slot adds the receiving field unscaled. A player with 82 adds 82
                ' here, a third of what he would add in vraw(413).
                rcP = rcP + CInt(vraw(65))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(71)) Then
            If vRB2injured = False Then
                rcP = rcP + CInt(vraw(76))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(82)) Then
            If vRB3injured = False Then
                rcP = rcP + CInt(vraw(87))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(93)) Then
            If vRB4injured = False Then
                rcP = rcP + CInt(vraw(98))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(104)) Then
            If vRB5injured = False Then
                rcP = rcP + CInt(vraw(109))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(115)) Then
            If vWR1injured = False Then
                rcP = rcP + CInt(vraw(120))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(126)) Then
            If vWR2injured = False Then
                rcP = rcP + CInt(vraw(131))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(137)) Then
            If vWR3injured = False Then
                rcP = rcP + CInt(vraw(142))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(148)) Then
            If vWR4injured = False Then
                rcP = rcP + CInt(vraw(153))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(159)) Then
            If vWR5injured = False Then
                rcP = rcP + CInt(vraw(164))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(170)) Then
            If vWR6injured = False Then
                rcP = rcP + CInt(vraw(175))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(181)) Then
            If vWR7injured = False Then
                rcP = rcP + CInt(vraw(186))
            Else
                rcP = rcP + 70
            End If
        ElseIf (vraw(415) = vraw(192)) Then
            ' WR8 is the last name checked for the third slot. An unmatched vraw(415) leaves out
            ' 70 of the 840 that all-70 inputs would give. rcP is then 770/12 ≈ 64.2 before the
            ' clamp raises it to 70.
            If vWR8injured = False Then
                rcP = rcP + CInt(vraw(197))
            Else
                rcP = rcP + 70
            End If
        End If


        ' The selected QB is compared with the four QB names vraw(28), vraw(36), vraw(44) and
        ' vraw(52), which sit 8 fields apart. The field 1 after the name goes into passing with
        ' weight 6, and the field 3 after it goes into rushing with weight 1.
        Select Case vQBComboBox1.SelectedItem
            ' The Select Case compares SelectedItem with the four QB names in order and takes the
            ' first equal Case. Two QB entries with the same name therefore resolve to the earlier
            ' one. No injury flag is read in this Select Case.
            Case vraw(28)
                ' For example, a QB with 88 in vraw(29) and 65 in vraw(31) adds 528 to rcP and 65
                ' to rcD. The weight 6 makes the QB half of the 12 passing weight units, while his
                ' rushing field is 1 of the 7 rushing units.
                rcP = rcP + (CInt(vraw(29)) * 6)
                rcD = rcD + CInt(vraw(31))
            Case vraw(36)
                ' The second QB entry reads vraw(37) for passing and vraw(39) for rushing, the
                ' same offsets 1 and 3 from its name vraw(36).
                rcP = rcP + (CInt(vraw(37)) * 6)
                rcD = rcD + CInt(vraw(39))
            Case vraw(44)
                rcP = rcP + (CInt(vraw(45)) * 6)
                rcD = rcD + CInt(vraw(47))
            Case vraw(52)
                ' The last QB entry, vraw(52), uses vraw(53) and vraw(55). A selected player
                ' matching none of the four names falls through to Case Else.
                rcP = rcP + (CInt(vraw(53)) * 6)
                rcD = rcD + CInt(vraw(55))
            ' When the selected player is not one of the four QB entries, passing gets a flat 6×70
            ' = 420 whatever that player's ratings. Rushing gets 70 only if the player is in none
            ' of the slots vraw(411) to vraw(415). If he is in vraw(411) or vraw(412), the blocks
            ' below add his rushing attribute once more instead.
            Case Else
                ' For example, say the selected player is a WR named only in vraw(413). rcP gets
                ' 420 here and rcD gets nothing from this branch, so the rushing total has 6 of
                ' its 7 weight units. With both rushing slots at 70 that is 420/7 = 60, raised to
                ' 70 by the clamp.
                rcP = rcP + 420
                ' The five comparisons are joined with And, which in Visual Basic evaluates every
                ' operand. The 70 is added only when SelectedItem differs from all five slots.
                If (vQBComboBox1.SelectedItem <> vraw(411) And vQBComboBox1.SelectedItem <> vraw(412) And vQBComboBox1.SelectedItem <> vraw(413) And vQBComboBox1.SelectedItem <> vraw(414) And vQBComboBox1.SelectedItem <> vraw(415)) Then
                    rcD = rcD + 70
                End If
        End Select

        ' Rushing slots: vraw(411) has weight 4 and vraw(412) weight 2, using the field 1 after
        ' the name, so vraw(60) pairs with vraw(61). Injured is 4×70 = 280 or 2×70 = 140.
        If (vraw(411) = vraw(60)) Then
            If vRB1injured = False Then
                ' Suppose the selected player is not one of the four QB entries and is this RB. If
                ' he is injured, the Else branch adds 280 and skips the repeat, and Case Else
                ' already withheld its 70. His rushing share is then left out entirely: at all 70s
                ' rcD is 280 + 140 = 420, and 420/7 = 60, raised to 70.
                rcD = rcD + (CInt(vraw(61))) * 4
                ' When the selected QB is this same player, his attribute is added once more. For
                ' example, a rating of 80 in vraw(411) gives 80×4 + 80 = 400, in place of the QB's
                ' weight-1 share.
                If (vQBComboBox1.SelectedItem = vraw(60)) Then
                    rcD = rcD + (CInt(vraw(61)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(71)) Then
            ' RB2 in the top rushing slot uses vraw(72), one field after its name vraw(71). The
            ' repeat is added only when the selected player has that same name.
            If vRB2injured = False Then
                rcD = rcD + (CInt(vraw(72))) * 4
                If (vQBComboBox1.SelectedItem = vraw(71)) Then
                    rcD = rcD + (CInt(vraw(72)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(82)) Then
            If vRB3injured = False Then
                rcD = rcD + (CInt(vraw(83))) * 4
                If (vQBComboBox1.SelectedItem = vraw(82)) Then
                    rcD = rcD + (CInt(vraw(83)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(93)) Then
            If vRB4injured = False Then
                rcD = rcD + (CInt(vraw(94))) * 4
                If (vQBComboBox1.SelectedItem = vraw(93)) Then
                    rcD = rcD + (CInt(vraw(94)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(104)) Then
            If vRB5injured = False Then
                rcD = rcD + (CInt(vraw(105))) * 4
                If (vQBComboBox1.SelectedItem = vraw(104)) Then
                    rcD = rcD + (CInt(vraw(105)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(115)) Then
            ' WR entries can also fill a rushing slot. The rushing field is again one after the
            ' name, here vraw(116) for vraw(115), so a WR's rushing and receiving fields are four
            ' apart.
            If vWR1injured = False Then
                rcD = rcD + (CInt(vraw(116))) * 4
                If (vQBComboBox1.SelectedItem = vraw(115)) Then
                    rcD = rcD + (CInt(vraw(116)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(126)) Then
            If vWR2injured = False Then
                rcD = rcD + (CInt(vraw(127))) * 4
                If (vQBComboBox1.SelectedItem = vraw(126)) Then
                    rcD = rcD + (CInt(vraw(127)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(137)) Then
            If vWR3injured = False Then
                rcD = rcD + (CInt(vraw(138))) * 4
                If (vQBComboBox1.SelectedItem = vraw(137)) Then
                    rcD = rcD + (CInt(vraw(138)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(148)) Then
            If vWR4injured = False Then
                rcD = rcD + (CInt(vraw(149))) * 4
                If (vQBComboBox1.SelectedItem = vraw(148)) Then
                    rcD = rcD + (CInt(vraw(149)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(159)) Then
            If vWR5injured = False Then
                rcD = rcD + (CInt(vraw(160))) * 4
                If (vQBComboBox1.SelectedItem = vraw(159)) Then
                    rcD = rcD + (CInt(vraw(160)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(170)) Then
            If vWR6injured = False Then
                rcD = rcD + (CInt(vraw(171))) * 4
                If (vQBComboBox1.SelectedItem = vraw(170)) Then
                    rcD = rcD + (CInt(vraw(171)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(181)) Then
            If vWR7injured = False Then
                rcD = rcD + (CInt(vraw(182))) * 4
                If (vQBComboBox1.SelectedItem = vraw(181)) Then
                    rcD = rcD + (CInt(vraw(182)))
                End If
            Else
                rcD = rcD + 280
            End If
        ElseIf (vraw(411) = vraw(192)) Then
            ' WR8 is the last candidate for vraw(411). If vraw(411) matches none of the thirteen
            ' names, rcD gets no weight-4 share and no repeat. With a matched QB and everything at
            ' 70 it is 70 + 140 = 210, giving 30 before the clamp raises it to 70.
            If vWR8injured = False Then
                rcD = rcD + (CInt(vraw(193))) * 4
                If (vQBComboBox1.SelectedItem = vraw(192)) Then
                    rcD = rcD + (CInt(vraw(193)))
                End If
            Else
                rcD = rcD + 280
            End If
        End If

        ' Same matching as vraw(411) with weight 2. A player named in both vraw(411) and vraw(412)
        ' is counted in each.
        If (vraw(412) = vraw(60)) Then
            ' Take a selected player who is not one of the four QB entries but is named in both
            ' vraw(411) and vraw(412). He gets the repeat in both blocks, so his rushing field
            ' counts 4 + 1 + 2 + 1 = 8 times. At 80 that is 640, and 640/7 ≈ 91.4, shown as 91.
            If vRB1injured = False Then
                rcD = rcD + (CInt(vraw(61))) * 2
                If (vQBComboBox1.SelectedItem = vraw(60)) Then
                    rcD = rcD + (CInt(vraw(61)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(71)) Then
            If vRB2injured = False Then
                rcD = rcD + (CInt(vraw(72))) * 2
                If (vQBComboBox1.SelectedItem = vraw(71)) Then
                    rcD = rcD + (CInt(vraw(72)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(82)) Then
            If vRB3injured = False Then
                rcD = rcD + (CInt(vraw(83))) * 2
                If (vQBComboBox1.SelectedItem = vraw(82)) Then
                    rcD = rcD + (CInt(vraw(83)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(93)) Then
            If vRB4injured = False Then
                rcD = rcD + (CInt(vraw(94))) * 2
                If (vQBComboBox1.SelectedItem = vraw(93)) Then
                    rcD = rcD + (CInt(vraw(94)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(104)) Then
            If vRB5injured = False Then
                rcD = rcD + (CInt(vraw(105))) * 2
                If (vQBComboBox1.SelectedItem = vraw(104)) Then
                    rcD = rcD + (CInt(vraw(105)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(115)) Then
            ' WR1 in the second rushing slot adds vraw(116) with weight 2, or 140 if injured. This
            ' happens whether or not WR1 was already counted in vraw(411).
            If vWR1injured = False Then
                rcD = rcD + (CInt(vraw(116))) * 2
                If (vQBComboBox1.SelectedItem = vraw(115)) Then
                    rcD = rcD + (CInt(vraw(116)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(126)) Then
            If vWR2injured = False Then
                rcD = rcD + (CInt(vraw(127))) * 2
                If (vQBComboBox1.SelectedItem = vraw(126)) Then
                    rcD = rcD + (CInt(vraw(127)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(137)) Then
            If vWR3injured = False Then
                rcD = rcD + (CInt(vraw(138))) * 2
                If (vQBComboBox1.SelectedItem = vraw(137)) Then
                    rcD = rcD + (CInt(vraw(138)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(148)) Then
            If vWR4injured = False Then
                rcD = rcD + (CInt(vraw(149))) * 2
                If (vQBComboBox1.SelectedItem = vraw(148)) Then
                    rcD = rcD + (CInt(vraw(149)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(159)) Then
            If vWR5injured = False Then
                rcD = rcD + (CInt(vraw(160))) * 2
                If (vQBComboBox1.SelectedItem = vraw(159)) Then
                    rcD = rcD + (CInt(vraw(160)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(170)) Then
            If vWR6injured = False Then
                rcD = rcD + (CInt(vraw(171))) * 2
                If (vQBComboBox1.SelectedItem = vraw(170)) Then
                    rcD = rcD + (CInt(vraw(171)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(181)) Then
            If vWR7injured = False Then
                rcD = rcD + (CInt(vraw(182))) * 2
                If (vQBComboBox1.SelectedItem = vraw(181)) Then
                    rcD = rcD + (CInt(vraw(182)))
                End If
            Else
                rcD = rcD + 140
            End If
        ElseIf (vraw(412) = vraw(192)) Then
            ' This is the last candidate for vraw(412). After this block, rcD holds the QB rushing
            ' share, both rushing slots and any repeats. rcP holds the three receiver slots and
            ' the QB passing share.
            If vWR8injured = False Then
                rcD = rcD + (CInt(vraw(193))) * 2
                If (vQBComboBox1.SelectedItem = vraw(192)) Then
                    rcD = rcD + (CInt(vraw(193)))
                End If
            Else
                rcD = rcD + 140
            End If
        End If

        ' Calibration: the rushing weights are 1 (QB) + 4 + 2 = 7 and the passing weights are 3 +
        ' 2 + 1 + 6 (QB) = 12, so all attributes at 70 give 490/7 = 70 and 840/12 = 70. Math.Round
        ' on a midpoint rounds to even, so 70.5 becomes 70 and 71.5 becomes 72.
        rcD = Math.Round((rcD) / 7)
        ' For example, receivers at 90, 80 and 70 with a QB at 85 give 270 + 160 + 70 + 510 =
        ' 1010, and 1010/12 ≈ 84.2 rounds to 84.
        rcP = Math.Round((rcP) / 12)

        ' This clamp runs before the offensive line is added, and the order changes results. A raw
        ' 64 is raised to 70 and then gets the line bonus on top, so five linemen adding 1 each
        ' give 75 rather than 69. A raw 104 is cut to 100 first, so line bonuses cannot carry it
        ' past the final clamp's ceiling anyway.
        If rcD > 100 Then
            rcD = 100
        ElseIf rcD < 70 Then
            rcD = 70
        End If
        ' rcP is clamped independently of rcD. The line bonuses can therefore start from, say,
        ' rushing at the 70 floor and passing at 84.
        If rcP > 100 Then
            rcP = 100
        ElseIf rcP < 70 Then
            rcP = 70
        End If

        'OLu

        If (vraw(509) = vraw(469)) Then
            ' The first line slot vraw(509) is compared with the eight roster linemen in order,
            ' from vraw(469) to vraw(504). The first equal name is used and the rest of the chain
            ' is skipped.
            If vOL1injured = False Then
                ' Linemen are added raw, with no weight and no divisor, straight onto a rating
                ' already on the 70–100 scale. vraw(470) goes to the rushing total (rcD here) and
                ' vraw(471) to passing (rcP). The roster linemen sit 5 fields apart, from
                ' vraw(469) to vraw(504), with their two attributes directly after the name.
                rcD = rcD + CInt(vraw(470))
                rcP = rcP + CInt(vraw(471))
            Else
                ' An injured lineman is not given a 70 baseline like the other positions; he takes
                ' exactly 1 point off each rating. Because the final clamp follows, a team already
                ' at 70 stays at 70.
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(509) = vraw(474)) Then
            ' Second roster lineman: name vraw(474), with vraw(475) going to rcD and vraw(476) to
            ' rcP. The other six follow the same five-field step.
            If vOL2injured = False Then
                rcD = rcD + CInt(vraw(475))
                rcP = rcP + CInt(vraw(476))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(509) = vraw(479)) Then
            If vOL3injured = False Then
                rcD = rcD + CInt(vraw(480))
                rcP = rcP + CInt(vraw(481))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(509) = vraw(484)) Then
            If vOL4injured = False Then
                rcD = rcD + CInt(vraw(485))
                rcP = rcP + CInt(vraw(486))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(509) = vraw(489)) Then
            If vOL5injured = False Then
                rcD = rcD + CInt(vraw(490))
                rcP = rcP + CInt(vraw(491))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(509) = vraw(494)) Then
            If vOL6injured = False Then
                rcD = rcD + CInt(vraw(495))
                rcP = rcP + CInt(vraw(496))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(509) = vraw(499)) Then
            ' vraw(499) is the seventh lineman. vOL7injured decides between adding his two fields
            ' and taking the one-point penalty.
            If vOL7injured = False Then
                rcD = rcD + CInt(vraw(500))
                rcP = rcP + CInt(vraw(501))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(509) = vraw(504)) Then
            If vOL8injured = False Then
                rcD = rcD + CInt(vraw(505))
                rcP = rcP + CInt(vraw(506))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        End If


        ' Each of the five line slots vraw(509) to vraw(513) is tested on its own If, so the same
        ' lineman named in two slots is added twice. Within one slot the ElseIf chain stops at the
        ' first roster match.
        If (vraw(510) = vraw(469)) Then
            If vOL1injured = False Then
                rcD = rcD + CInt(vraw(470))
                rcP = rcP + CInt(vraw(471))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(510) = vraw(474)) Then
            If vOL2injured = False Then
                rcD = rcD + CInt(vraw(475))
                rcP = rcP + CInt(vraw(476))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(510) = vraw(479)) Then
            If vOL3injured = False Then
                rcD = rcD + CInt(vraw(480))
                rcP = rcP + CInt(vraw(481))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(510) = vraw(484)) Then
            If vOL4injured = False Then
                rcD = rcD + CInt(vraw(485))
                rcP = rcP + CInt(vraw(486))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(510) = vraw(489)) Then
            If vOL5injured = False Then
                rcD = rcD + CInt(vraw(490))
                rcP = rcP + CInt(vraw(491))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(510) = vraw(494)) Then
            If vOL6injured = False Then
                rcD = rcD + CInt(vraw(495))
                rcP = rcP + CInt(vraw(496))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(510) = vraw(499)) Then
            If vOL7injured = False Then
                rcD = rcD + CInt(vraw(500))
                rcP = rcP + CInt(vraw(501))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(510) = vraw(504)) Then
            If vOL8injured = False Then
                rcD = rcD + CInt(vraw(505))
                rcP = rcP + CInt(vraw(506))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        End If

        ' Third line slot. For example, suppose healthy linemen fill all five slots and their rcD
        ' fields hold 2, 1, 3, 0 and 2. They add 8 in total, so a clamped 80 becomes 88 before the
        ' final clamp.
        If (vraw(511) = vraw(469)) Then
            If vOL1injured = False Then
                rcD = rcD + CInt(vraw(470))
                rcP = rcP + CInt(vraw(471))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(511) = vraw(474)) Then
            If vOL2injured = False Then
                rcD = rcD + CInt(vraw(475))
                rcP = rcP + CInt(vraw(476))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(511) = vraw(479)) Then
            If vOL3injured = False Then
                rcD = rcD + CInt(vraw(480))
                rcP = rcP + CInt(vraw(481))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(511) = vraw(484)) Then
            If vOL4injured = False Then
                rcD = rcD + CInt(vraw(485))
                rcP = rcP + CInt(vraw(486))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(511) = vraw(489)) Then
            If vOL5injured = False Then
                rcD = rcD + CInt(vraw(490))
                rcP = rcP + CInt(vraw(491))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(511) = vraw(494)) Then
            If vOL6injured = False Then
                rcD = rcD + CInt(vraw(495))
                rcP = rcP + CInt(vraw(496))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(511) = vraw(499)) Then
            If vOL7injured = False Then
                rcD = rcD + CInt(vraw(500))
                rcP = rcP + CInt(vraw(501))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(511) = vraw(504)) Then
            If vOL8injured = False Then
                rcD = rcD + CInt(vraw(505))
                rcP = rcP + CInt(vraw(506))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        End If

        ' Fourth line slot. An injured lineman costs one point in whichever slot he is named.
        ' Three of them take a clamped 72 to 69, which the final clamp raises back to 70.
        If (vraw(512) = vraw(469)) Then
            If vOL1injured = False Then
                rcD = rcD + CInt(vraw(470))
                rcP = rcP + CInt(vraw(471))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(512) = vraw(474)) Then
            If vOL2injured = False Then
                rcD = rcD + CInt(vraw(475))
                rcP = rcP + CInt(vraw(476))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(512) = vraw(479)) Then
            If vOL3injured = False Then
                rcD = rcD + CInt(vraw(480))
                rcP = rcP + CInt(vraw(481))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(512) = vraw(484)) Then
            If vOL4injured = False Then
                rcD = rcD + CInt(vraw(485))
                rcP = rcP + CInt(vraw(486))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(512) = vraw(489)) Then
            If vOL5injured = False Then
                rcD = rcD + CInt(vraw(490))
                rcP = rcP + CInt(vraw(491))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(512) = vraw(494)) Then
            If vOL6injured = False Then
                rcD = rcD + CInt(vraw(495))
                rcP = rcP + CInt(vraw(496))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(512) = vraw(499)) Then
            If vOL7injured = False Then
                rcD = rcD + CInt(vraw(500))
                rcP = rcP + CInt(vraw(501))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(512) = vraw(504)) Then
            If vOL8injured = False Then
                rcD = rcD + CInt(vraw(505))
                rcP = rcP + CInt(vraw(506))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        End If

        ' Fifth and last line slot. A slot whose name equals none of the eight roster linemen
        ' changes neither rating. An unmatched slot is therefore neutral, while an injured lineman
        ' costs a point.
        If (vraw(513) = vraw(469)) Then
            If vOL1injured = False Then
                rcD = rcD + CInt(vraw(470))
                rcP = rcP + CInt(vraw(471))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(513) = vraw(474)) Then
            If vOL2injured = False Then
                rcD = rcD + CInt(vraw(475))
                rcP = rcP + CInt(vraw(476))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(513) = vraw(479)) Then
            If vOL3injured = False Then
                rcD = rcD + CInt(vraw(480))
                rcP = rcP + CInt(vraw(481))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(513) = vraw(484)) Then
            If vOL4injured = False Then
                rcD = rcD + CInt(vraw(485))
                rcP = rcP + CInt(vraw(486))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(513) = vraw(489)) Then
            If vOL5injured = False Then
                rcD = rcD + CInt(vraw(490))
                rcP = rcP + CInt(vraw(491))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(513) = vraw(494)) Then
            If vOL6injured = False Then
                rcD = rcD + CInt(vraw(495))
                rcP = rcP + CInt(vraw(496))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(513) = vraw(499)) Then
            If vOL7injured = False Then
                rcD = rcD + CInt(vraw(500))
                rcP = rcP + CInt(vraw(501))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        ElseIf (vraw(513) = vraw(504)) Then
            If vOL8injured = False Then
                rcD = rcD + CInt(vraw(505))
                rcP = rcP + CInt(vraw(506))
            Else
                rcD = rcD - 1
                rcP = rcP - 1
            End If
        End If


        ' The final clamp covers both the line bonus and the injury penalty. For example, 98 plus
        ' five linemen adding 1 each is 103, shown as 100; 70 with one injured lineman is 69,
        ' shown as 70.
        If rcD > 100 Then
            rcD = 100
        ElseIf rcD < 70 Then
            rcD = 70
        End If
        ' rcP gets the same final range. A clamped 100 with two injured linemen and no bonuses
        ' ends at 98, since the penalties come after the first clamp.
        If rcP > 100 Then
            rcP = 100
        ElseIf rcP < 70 Then
            rcP = 70
        End If

        ' rcD is the rushing rating and goes to vroSTAR; rcP is the passing rating and goes to
        ' vpoSTAR. Both are already whole numbers after the clamps.
        vroSTAR.Text = CInt(rcD)
        ' vpoSTAR gets rcP. rcD and rcP are reset right after this, so these two assignments are
        ' where the vraw offensive ratings leave the method.
        vpoSTAR.Text = CInt(rcP)

        'OFF1

        old = 0

        ' Both totals are zeroed so the hraw side does not start from the vraw side's ratings.
        rcD = 0
        rcP = 0

        ' From here on rcD gathers the passing side and rcP the rushing side, the reverse of the
        ' vraw block. The divisors at 1925 and the labels at 2282 follow that reversal, so run
        ' still pairs with run.
        If (hraw(413) = hraw(60)) Then
            ' hraw(413) uses the same roster positions, weight 3 and 210 baseline as vraw(413),
            ' with the h-prefixed injury flags. For example, a healthy RB1 with 82 in hraw(65)
            ' adds 246, here to rcD.
            If hRB1injured = False Then
                rcD = rcD + (CInt(hraw(65)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(71)) Then
            If hRB2injured = False Then
                rcD = rcD + (CInt(hraw(76)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(82)) Then
            If hRB3injured = False Then
                rcD = rcD + (CInt(hraw(87)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(93)) Then
            If hRB4injured = False Then
                rcD = rcD + (CInt(hraw(98)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(104)) Then
            If hRB5injured = False Then
                rcD = rcD + (CInt(hraw(109)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(115)) Then
            If hWR1injured = False Then
                ' As on the vraw side, the first equal roster name ends the chain. An hraw(413)
                ' equal to none of the thirteen names adds nothing.
                rcD = rcD + (CInt(hraw(120)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(126)) Then
            If hWR2injured = False Then
                rcD = rcD + (CInt(hraw(131)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(137)) Then
            If hWR3injured = False Then
                rcD = rcD + (CInt(hraw(142)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(148)) Then
            If hWR4injured = False Then
                rcD = rcD + (CInt(hraw(153)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(159)) Then
            If hWR5injured = False Then
                rcD = rcD + (CInt(hraw(164)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(170)) Then
            If hWR6injured = False Then
                rcD = rcD + (CInt(hraw(175)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(181)) Then
            If hWR7injured = False Then
                rcD = rcD + (CInt(hraw(186)) * 3)
            Else
                rcD = rcD + 210
            End If
        ElseIf (hraw(413) = hraw(192)) Then
            If hWR8injured = False Then
                rcD = rcD + (CInt(hraw(197)) * 3)
            Else
                rcD = rcD + 210
            End If
        End If


        ' Second hraw receiver slot: weight 2 and baseline 140, added to rcD, the passing total on
        ' this side.
        If (hraw(414) = hraw(60)) Then
            If hRB1injured = False Then
                rcD = rcD + (CInt(hraw(65)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(71)) Then
            If hRB2injured = False Then
                rcD = rcD + (CInt(hraw(76)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(82)) Then
            If hRB3injured = False Then
                rcD = rcD + (CInt(hraw(87)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(93)) Then
            If hRB4injured = False Then
                rcD = rcD + (CInt(hraw(98)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(104)) Then
            If hRB5injured = False Then
                rcD = rcD + (CInt(hraw(109)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(115)) Then
            If hWR1injured = False Then
                rcD = rcD + (CInt(hraw(120)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(126)) Then
            If hWR2injured = False Then
                rcD = rcD + (CInt(hraw(131)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(137)) Then
            If hWR3injured = False Then
                rcD = rcD + (CInt(hraw(142)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(148)) Then
            If hWR4injured = False Then
                rcD = rcD + (CInt(hraw(153)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(159)) Then
            If hWR5injured = False Then
                rcD = rcD + (CInt(hraw(164)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(170)) Then
            If hWR6injured = False Then
                rcD = rcD + (CInt(hraw(175)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(181)) Then
            If hWR7injured = False Then
                rcD = rcD + (CInt(hraw(186)) * 2)
            Else
                rcD = rcD + 140
            End If
        ElseIf (hraw(414) = hraw(192)) Then
            If hWR8injured = False Then
                rcD = rcD + (CInt(hraw(197)) * 2)
            Else
                rcD = rcD + 140
            End If
        End If


        ' Third hraw receiver slot: weight 1 and baseline 70, also into rcD. The three slots
        ' together supply 6 of the 12 passing weight units.
        If (hraw(415) = hraw(60)) Then
            If hRB1injured = False Then
                rcD = rcD + CInt(hraw(65))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(71)) Then
            If hRB2injured = False Then
                rcD = rcD + CInt(hraw(76))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(82)) Then
            If hRB3injured = False Then
                rcD = rcD + CInt(hraw(87))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(93)) Then
            If hRB4injured = False Then
                rcD = rcD + CInt(hraw(98))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(104)) Then
            If hRB5injured = False Then
                rcD = rcD + CInt(hraw(109))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(115)) Then
            If hWR1injured = False Then
                rcD = rcD + CInt(hraw(120))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(126)) Then
            If hWR2injured = False Then
                rcD = rcD + CInt(hraw(131))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(137)) Then
            If hWR3injured = False Then
                rcD = rcD + CInt(hraw(142))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(148)) Then
            If hWR4injured = False Then
                rcD = rcD + CInt(hraw(153))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(159)) Then
            If hWR5injured = False Then
                rcD = rcD + CInt(hraw(164))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(170)) Then
            If hWR6injured = False Then
                rcD = rcD + CInt(hraw(175))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(181)) Then
            If hWR7injured = False Then
                rcD = rcD + CInt(hraw(186))
            Else
                rcD = rcD + 70
            End If
        ElseIf (hraw(415) = hraw(192)) Then
            If hWR8injured = False Then
                rcD = rcD + CInt(hraw(197))
            Else
                rcD = rcD + 70
            End If
        End If


        ' Same QB rules as the vraw side, with the passing share going into rcD and the rushing
        ' share into rcP.
        Select Case hQBCombobox1.SelectedItem
            ' As on the vraw side, the first equal QB name wins. For example, 88 in hraw(29) and
            ' 65 in hraw(31) add 528 to rcD and 65 to rcP.
            Case hraw(28)
                rcD = rcD + (CInt(hraw(29)) * 6)
                rcP = rcP + CInt(hraw(31))
            Case hraw(36)
                rcD = rcD + (CInt(hraw(37)) * 6)
                rcP = rcP + CInt(hraw(39))
            Case hraw(44)
                rcD = rcD + (CInt(hraw(45)) * 6)
                rcP = rcP + CInt(hraw(47))
            Case hraw(52)
                rcD = rcD + (CInt(hraw(53)) * 6)
                rcP = rcP + CInt(hraw(55))
            ' Flat 420 passing for a player who is not one of the four QB entries. The extra 70
            ' rushing applies only if he is not also in slots hraw(411) to hraw(415).
            Case Else
                ' The flat 420 goes to rcD because rcD is the passing total on this side.
                rcD = rcD + 420
                ' And evaluates all five comparisons. The 70 goes into rcP, the hraw rushing
                ' total, only when the selected player is in none of the five slots.
                If (hQBCombobox1.SelectedItem <> hraw(411) And hQBCombobox1.SelectedItem <> hraw(412) And hQBCombobox1.SelectedItem <> hraw(413) And hQBCombobox1.SelectedItem <> hraw(414) And hQBCombobox1.SelectedItem <> hraw(415)) Then
                    rcP = rcP + 70
                End If
        End Select

        ' hraw(411) and hraw(412) feed the rushing total rcP with weights 4 and 2, plus the repeat
        ' when the same player is the selected QB.
        If (hraw(411) = hraw(60)) Then
            If hRB1injured = False Then
                rcP = rcP + (CInt(hraw(61))) * 4
                If (hQBCombobox1.SelectedItem = hraw(60)) Then
                    ' The repeat goes into rcP. A selected player who is also a healthy RB1 in
                    ' hraw(411) with 75 in hraw(61) adds 300 + 75 = 375 here.
                    rcP = rcP + (CInt(hraw(61)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(71)) Then
            If hRB2injured = False Then
                rcP = rcP + (CInt(hraw(72))) * 4
                If (hQBCombobox1.SelectedItem = hraw(71)) Then
                    rcP = rcP + (CInt(hraw(72)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(82)) Then
            If hRB3injured = False Then
                rcP = rcP + (CInt(hraw(83))) * 4
                If (hQBCombobox1.SelectedItem = hraw(82)) Then
                    rcP = rcP + (CInt(hraw(83)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(93)) Then
            If hRB4injured = False Then
                rcP = rcP + (CInt(hraw(94))) * 4
                If (hQBCombobox1.SelectedItem = hraw(93)) Then
                    rcP = rcP + (CInt(hraw(94)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(104)) Then
            If hRB5injured = False Then
                rcP = rcP + (CInt(hraw(105))) * 4
                If (hQBCombobox1.SelectedItem = hraw(104)) Then
                    rcP = rcP + (CInt(hraw(105)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(115)) Then
            ' WR entries in hraw(411) read the field one after the name, here hraw(116) for
            ' hraw(115), as on the vraw side.
            If hWR1injured = False Then
                rcP = rcP + (CInt(hraw(116))) * 4
                If (hQBCombobox1.SelectedItem = hraw(115)) Then
                    rcP = rcP + (CInt(hraw(116)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(126)) Then
            If hWR2injured = False Then
                rcP = rcP + (CInt(hraw(127))) * 4
                If (hQBCombobox1.SelectedItem = hraw(126)) Then
                    rcP = rcP + (CInt(hraw(127)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(137)) Then
            If hWR3injured = False Then
                rcP = rcP + (CInt(hraw(138))) * 4
                If (hQBCombobox1.SelectedItem = hraw(137)) Then
                    rcP = rcP + (CInt(hraw(138)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(148)) Then
            If hWR4injured = False Then
                rcP = rcP + (CInt(hraw(149))) * 4
                If (hQBCombobox1.SelectedItem = hraw(148)) Then
                    rcP = rcP + (CInt(hraw(149)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(159)) Then
            If hWR5injured = False Then
                rcP = rcP + (CInt(hraw(160))) * 4
                If (hQBCombobox1.SelectedItem = hraw(159)) Then
                    rcP = rcP + (CInt(hraw(160)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(170)) Then
            If hWR6injured = False Then
                rcP = rcP + (CInt(hraw(171))) * 4
                If (hQBCombobox1.SelectedItem = hraw(170)) Then
                    rcP = rcP + (CInt(hraw(171)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(181)) Then
            If hWR7injured = False Then
                rcP = rcP + (CInt(hraw(182))) * 4
                If (hQBCombobox1.SelectedItem = hraw(181)) Then
                    rcP = rcP + (CInt(hraw(182)))
                End If
            Else
                rcP = rcP + 280
            End If
        ElseIf (hraw(411) = hraw(192)) Then
            If hWR8injured = False Then
                rcP = rcP + (CInt(hraw(193))) * 4
                If (hQBCombobox1.SelectedItem = hraw(192)) Then
                    rcP = rcP + (CInt(hraw(193)))
                End If
            Else
                rcP = rcP + 280
            End If
        End If

        ' hraw(412) adds to rcP with weight 2 or the 140 baseline. A player named in both
        ' hraw(411) and hraw(412) is counted in each.
        If (hraw(412) = hraw(60)) Then
            If hRB1injured = False Then
                rcP = rcP + (CInt(hraw(61))) * 2
                If (hQBCombobox1.SelectedItem = hraw(60)) Then
                    rcP = rcP + (CInt(hraw(61)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(71)) Then
            If hRB2injured = False Then
                rcP = rcP + (CInt(hraw(72))) * 2
                If (hQBCombobox1.SelectedItem = hraw(71)) Then
                    rcP = rcP + (CInt(hraw(72)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(82)) Then
            If hRB3injured = False Then
                rcP = rcP + (CInt(hraw(83))) * 2
                If (hQBCombobox1.SelectedItem = hraw(82)) Then
                    rcP = rcP + (CInt(hraw(83)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(93)) Then
            If hRB4injured = False Then
                rcP = rcP + (CInt(hraw(94))) * 2
                If (hQBCombobox1.SelectedItem = hraw(93)) Then
                    rcP = rcP + (CInt(hraw(94)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(104)) Then
            If hRB5injured = False Then
                rcP = rcP + (CInt(hraw(105))) * 2
                If (hQBCombobox1.SelectedItem = hraw(104)) Then
                    rcP = rcP + (CInt(hraw(105)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(115)) Then
            If hWR1injured = False Then
                rcP = rcP + (CInt(hraw(116))) * 2
                If (hQBCombobox1.SelectedItem = hraw(115)) Then
                    rcP = rcP + (CInt(hraw(116)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(126)) Then
            If hWR2injured = False Then
                rcP = rcP + (CInt(hraw(127))) * 2
                If (hQBCombobox1.SelectedItem = hraw(126)) Then
                    rcP = rcP + (CInt(hraw(127)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(137)) Then
            If hWR3injured = False Then
                rcP = rcP + (CInt(hraw(138))) * 2
                If (hQBCombobox1.SelectedItem = hraw(137)) Then
                    rcP = rcP + (CInt(hraw(138)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(148)) Then
            If hWR4injured = False Then
                rcP = rcP + (CInt(hraw(149))) * 2
                If (hQBCombobox1.SelectedItem = hraw(148)) Then
                    rcP = rcP + (CInt(hraw(149)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(159)) Then
            If hWR5injured = False Then
                rcP = rcP + (CInt(hraw(160))) * 2
                If (hQBCombobox1.SelectedItem = hraw(159)) Then
                    rcP = rcP + (CInt(hraw(160)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(170)) Then
            If hWR6injured = False Then
                rcP = rcP + (CInt(hraw(171))) * 2
                If (hQBCombobox1.SelectedItem = hraw(170)) Then
                    rcP = rcP + (CInt(hraw(171)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(181)) Then
            If hWR7injured = False Then
                rcP = rcP + (CInt(hraw(182))) * 2
                If (hQBCombobox1.SelectedItem = hraw(181)) Then
                    rcP = rcP + (CInt(hraw(182)))
                End If
            Else
                rcP = rcP + 140
            End If
        ElseIf (hraw(412) = hraw(192)) Then
            If hWR8injured = False Then
                rcP = rcP + (CInt(hraw(193))) * 2
                If (hQBCombobox1.SelectedItem = hraw(192)) Then
                    rcP = rcP + (CInt(hraw(193)))
                End If
            Else
                ' This is the last candidate for hraw(412). An unmatched slot here leaves 140 out
                ' of the 490 that all-70 inputs give. rcP is then 350/7 = 50 before the clamp
                ' raises it to 70.
                rcP = rcP + 140
            End If
        End If


        ' rcP is the rushing total here, so it takes the 7 divisor and rcD takes the 12 divisor.
        ' All-70 inputs again give 70 for both.
        rcP = Math.Round((rcP) / 7)
        ' rcD, the hraw passing total, takes the 12 divisor. A total of 870 gives 72.5, which
        ' Math.Round on a Decimal rounds to the even 72, while 882 gives 73.5 and rounds to 74.
        rcD = Math.Round((rcD) / 12)

        ' As on the vraw side, this clamp must come before the line bonus; moving it after changes
        ' low and high ratings.
        If rcP > 100 Then
            rcP = 100
        ElseIf rcP < 70 Then
            rcP = 70
        End If
        ' rcD is clamped separately from rcP, so each enters the line bonuses from its own value
        ' between 70 and 100.
        If rcD > 100 Then
            rcD = 100
        ElseIf rcD < 70 Then
            rcD = 70
        End If

        'OLu

        If (hraw(509) = hraw(469)) Then
            ' hraw(470) adds to rcP (rushing here) and hraw(471) to rcD (passing), the same
            ' attributes the vraw side uses for its run and pass ratings.
            If hOL1injured = False Then
                rcP = rcP + CInt(hraw(470))
                rcD = rcD + CInt(hraw(471))
            Else
                ' An injured lineman takes 1 point off each rating, and the final clamp keeps the
                ' floor at 70.
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(509) = hraw(474)) Then
            ' Second hraw lineman: hraw(475) goes into rcP and hraw(476) into rcD. These are the
            ' same fields the vraw side sends to its rushing and passing totals.
            If hOL2injured = False Then
                rcP = rcP + CInt(hraw(475))
                rcD = rcD + CInt(hraw(476))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(509) = hraw(479)) Then
            If hOL3injured = False Then
                rcP = rcP + CInt(hraw(480))
                rcD = rcD + CInt(hraw(481))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(509) = hraw(484)) Then
            If hOL4injured = False Then
                rcP = rcP + CInt(hraw(485))
                rcD = rcD + CInt(hraw(486))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(509) = hraw(489)) Then
            If hOL5injured = False Then
                rcP = rcP + CInt(hraw(490))
                rcD = rcD + CInt(hraw(491))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(509) = hraw(494)) Then
            If hOL6injured = False Then
                rcP = rcP + CInt(hraw(495))
                rcD = rcD + CInt(hraw(496))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(509) = hraw(499)) Then
            If hOL7injured = False Then
                rcP = rcP + CInt(hraw(500))
                rcD = rcD + CInt(hraw(501))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(509) = hraw(504)) Then
            If hOL8injured = False Then
                rcP = rcP + CInt(hraw(505))
                rcD = rcD + CInt(hraw(506))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        End If

        ' Second hraw line slot. It is tested on its own If like the others, so a lineman named in
        ' two slots is added or penalised twice.
        If (hraw(510) = hraw(469)) Then
            If hOL1injured = False Then
                rcP = rcP + CInt(hraw(470))
                rcD = rcD + CInt(hraw(471))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(510) = hraw(474)) Then
            If hOL2injured = False Then
                rcP = rcP + CInt(hraw(475))
                rcD = rcD + CInt(hraw(476))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(510) = hraw(479)) Then
            If hOL3injured = False Then
                rcP = rcP + CInt(hraw(480))
                rcD = rcD + CInt(hraw(481))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(510) = hraw(484)) Then
            If hOL4injured = False Then
                rcP = rcP + CInt(hraw(485))
                rcD = rcD + CInt(hraw(486))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(510) = hraw(489)) Then
            If hOL5injured = False Then
                rcP = rcP + CInt(hraw(490))
                rcD = rcD + CInt(hraw(491))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(510) = hraw(494)) Then
            If hOL6injured = False Then
                rcP = rcP + CInt(hraw(495))
                rcD = rcD + CInt(hraw(496))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(510) = hraw(499)) Then
            If hOL7injured = False Then
                rcP = rcP + CInt(hraw(500))
                rcD = rcD + CInt(hraw(501))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(510) = hraw(504)) Then
            If hOL8injured = False Then
                rcP = rcP + CInt(hraw(505))
                rcD = rcD + CInt(hraw(506))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        End If

        ' Third hraw line slot. Suppose the five slots hold healthy linemen whose rcD fields total
        ' 6. A clamped 96 passing rating then reaches 102 and is cut to 100 by the final clamp.
        If (hraw(511) = hraw(469)) Then
            If hOL1injured = False Then
                rcP = rcP + CInt(hraw(470))
                rcD = rcD + CInt(hraw(471))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(511) = hraw(474)) Then
            If hOL2injured = False Then
                rcP = rcP + CInt(hraw(475))
                rcD = rcD + CInt(hraw(476))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(511) = hraw(479)) Then
            If hOL3injured = False Then
                rcP = rcP + CInt(hraw(480))
                rcD = rcD + CInt(hraw(481))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(511) = hraw(484)) Then
            If hOL4injured = False Then
                rcP = rcP + CInt(hraw(485))
                rcD = rcD + CInt(hraw(486))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(511) = hraw(489)) Then
            If hOL5injured = False Then
                rcP = rcP + CInt(hraw(490))
                rcD = rcD + CInt(hraw(491))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(511) = hraw(494)) Then
            If hOL6injured = False Then
                rcP = rcP + CInt(hraw(495))
                rcD = rcD + CInt(hraw(496))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(511) = hraw(499)) Then
            If hOL7injured = False Then
                rcP = rcP + CInt(hraw(500))
                rcD = rcD + CInt(hraw(501))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(511) = hraw(504)) Then
            If hOL8injured = False Then
                rcP = rcP + CInt(hraw(505))
                rcD = rcD + CInt(hraw(506))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        End If

        ' Fourth hraw line slot. An injured lineman here takes one point from each of rcP and rcD,
        ' the same as in the other slots.
        If (hraw(512) = hraw(469)) Then
            If hOL1injured = False Then
                rcP = rcP + CInt(hraw(470))
                rcD = rcD + CInt(hraw(471))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(512) = hraw(474)) Then
            If hOL2injured = False Then
                rcP = rcP + CInt(hraw(475))
                rcD = rcD + CInt(hraw(476))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(512) = hraw(479)) Then
            If hOL3injured = False Then
                rcP = rcP + CInt(hraw(480))
                rcD = rcD + CInt(hraw(481))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(512) = hraw(484)) Then
            If hOL4injured = False Then
                rcP = rcP + CInt(hraw(485))
                rcD = rcD + CInt(hraw(486))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(512) = hraw(489)) Then
            If hOL5injured = False Then
                rcP = rcP + CInt(hraw(490))
                rcD = rcD + CInt(hraw(491))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(512) = hraw(494)) Then
            If hOL6injured = False Then
                rcP = rcP + CInt(hraw(495))
                rcD = rcD + CInt(hraw(496))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(512) = hraw(499)) Then
            If hOL7injured = False Then
                rcP = rcP + CInt(hraw(500))
                rcD = rcD + CInt(hraw(501))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(512) = hraw(504)) Then
            If hOL8injured = False Then
                rcP = rcP + CInt(hraw(505))
                rcD = rcD + CInt(hraw(506))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        End If

        ' Fifth hraw line slot. A name matching none of the eight roster linemen changes neither
        ' rating.
        If (hraw(513) = hraw(469)) Then
            If hOL1injured = False Then
                rcP = rcP + CInt(hraw(470))
                rcD = rcD + CInt(hraw(471))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(513) = hraw(474)) Then
            If hOL2injured = False Then
                rcP = rcP + CInt(hraw(475))
                rcD = rcD + CInt(hraw(476))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(513) = hraw(479)) Then
            If hOL3injured = False Then
                rcP = rcP + CInt(hraw(480))
                rcD = rcD + CInt(hraw(481))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(513) = hraw(484)) Then
            If hOL4injured = False Then
                rcP = rcP + CInt(hraw(485))
                rcD = rcD + CInt(hraw(486))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(513) = hraw(489)) Then
            If hOL5injured = False Then
                rcP = rcP + CInt(hraw(490))
                rcD = rcD + CInt(hraw(491))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(513) = hraw(494)) Then
            If hOL6injured = False Then
                rcP = rcP + CInt(hraw(495))
                rcD = rcD + CInt(hraw(496))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(513) = hraw(499)) Then
            If hOL7injured = False Then
                rcP = rcP + CInt(hraw(500))
                rcD = rcD + CInt(hraw(501))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        ElseIf (hraw(513) = hraw(504)) Then
            If hOL8injured = False Then
                rcP = rcP + CInt(hraw(505))
                rcD = rcD + CInt(hraw(506))
            Else
                rcP = rcP - 1
                rcD = rcD - 1
            End If
        End If

        ' Final range 70 to 100 after the line bonuses and penalties.
        If rcP > 100 Then
            rcP = 100
        ElseIf rcP < 70 Then
            rcP = 70
        End If
        ' rcD gets the same range. A clamped 70 with one injured lineman becomes 69 and is raised
        ' back to 70 here, while a clamped 85 with one injured lineman stays at 84.
        If rcD > 100 Then
            rcD = 100
        ElseIf rcD < 70 Then
            rcD = 70
        End If

        ' rcP (rushing) goes to hroSTAR and rcD (passing) to hpoSTAR.
        hroSTAR.Text = CInt(rcP)
        ' hpoSTAR is the last label written, since the four sections write their labels in turn.
        ' An exception from a CInt in the hraw offense leaves the defensive labels and the vraw
        ' offensive labels updated and these two unchanged.
        hpoSTAR.Text = CInt(rcD)

    End Sub
End Class
