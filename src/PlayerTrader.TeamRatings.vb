Partial Public Class PlayerTrader
    Inherits Form

    ''' <summary>
    ''' Recomputes all four rating labels from the current starter boxes. The defensive part runs
    ''' first and writes DPR and DRR. The offensive part follows and writes ORR and OPR. Each rating
    ''' is a weighted average of roster fields with a fixed weight per box, clamped to 70..100. A
    ''' box reading "(none)" or blank adds the same amounts a player with every field at 70 would
    ''' add. The labels are the method's only output.
    ''' </summary>
    Public Sub CalcRatings()


        ' smins and saints first collect weighted sums and are then overwritten with the averaged
        ' rating near the end of the defensive part. They are Integer, so assigning the Double
        ' quotient to them rounds it, with halves going to the even neighbor. A quotient of 70.5
        ' becomes 70 and 71.32 becomes 71. dds and dls are plain unweighted sums that get averaged
        ' on their own before being folded in.
        Dim dls, dds, smins, saints As Integer

        ' Every sum starts from zero on each call and nothing is kept between calls, so the four
        ' labels depend only on the boxes, saveisV, baseDstarters and the roster array at the time
        ' of the call. Running the method twice with nothing changed writes the same numbers
        ' twice.
        dls = 0
        dds = 0
        smins = 0
        saints = 0
        ' These are Decimal so the Math.Round calls after the passing and running sums work on
        ' exact values. The OL offsets added later are whole numbers, so both stay whole until
        ' display.
        Dim ogp, orp As Decimal
        ' ogp gathers the passing side: the QB's N+1 field at ×6 and the three WR boxes. orp
        ' gathers the running side: the QB's N+3 field and the two RB boxes. Each is divided into
        ' an average first and then shifted by whole points from the OL boxes.
        ogp = 0
        orp = 0
        ' wrtes grows by 6 for each matched or empty QB box and by 1 for each matched or empty WR
        ' box. wrrat grows by 1 per QB box and 2 per RB box under the same rule. With all six
        ' passing and running boxes counted that way, wrtes ends at 9 and wrrat at 5.
        Dim wrtes, wrrat As Integer

        wrtes = 0
        wrrat = 0

        ' saveisV picks the roster array: vraw when True, hraw otherwise. The two branches are
        ' step-for-step copies with the same indexes, weights, defaults and divisors. A change
        ' made in one must be made in the other, or the two rosters will rate the same lineup
        ' differently.
        If saveisV = True Then
            ' A box counts as filled only when its text is neither "(none)" nor empty. The text is
            ' then compared with each DB name slot, and the matching case reads the fields stored
            ' right after that name.
            If DBstarter1.Text <> "(none)" And DBstarter1.Text <> "" Then
                ' DB name slots are nine apart, from 268 to 313. Field N+1 goes into smins at ×5,
                ' N+2 into dls and N+3 into dds, both unweighted.
                Select Case DBstarter1.Text
                    ' Each Case compares the box text with one name slot, and the text must equal
                    ' the slot string exactly. Select Case takes the first slot that matches, so
                    ' if two DB slots held the same name, the earlier slot's fields would always
                    ' be read.
                    Case vraw(268)
                        ' CInt throws on field text that is not numeric. The method then stops
                        ' partway, and the labels it has not reached yet keep their previous
                        ' values.
                        smins = smins + (CInt(vraw(269)) * 5)
                        ' dds pools this DB field with the N+1 field of the DL boxes. At index 0
                        ' that is 4 DB plus 3 DL boxes, the 7 it is divided by. At index 1 it is 4
                        ' DB plus 4 DL, the 8.
                        dds = dds + CInt(vraw(271))
                        ' dls is fed by DB boxes alone. Worked case: N+2 fields of 75, 80, 85 and
                        ' 90 give 330, and 330/4 = 82.5. That value joins saints as a Double and
                        ' is not rounded until the final assignment.
                        dls = dls + CInt(vraw(270))
                    ' Slot 277 is nine past 268, and its fields are 278, 279 and 280. Every DB
                    ' case keeps the same N+1, N+2, N+3 spacing from its own name slot, so each
                    ' case reads only the fields stored behind the name it matched.
                    Case vraw(277)
                        smins = smins + (CInt(vraw(278)) * 5)
                        dds = dds + CInt(vraw(280))
                        dls = dls + CInt(vraw(279))
                    Case vraw(286)
                        smins = smins + (CInt(vraw(287)) * 5)
                        dds = dds + CInt(vraw(289))
                        dls = dls + CInt(vraw(288))
                    Case vraw(295)
                        smins = smins + (CInt(vraw(296)) * 5)
                        dds = dds + CInt(vraw(298))
                        dls = dls + CInt(vraw(297))
                    Case vraw(304)
                        smins = smins + (CInt(vraw(305)) * 5)
                        dds = dds + CInt(vraw(307))
                        dls = dls + CInt(vraw(306))
                    ' 313 is the sixth and last DB slot searched. Its last field read is 316,
                    ' which lies before the first LB name slot at 322.
                    Case vraw(313)
                        smins = smins + (CInt(vraw(314)) * 5)
                        dds = dds + CInt(vraw(316))
                        dls = dls + CInt(vraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                ' The empty-DB default is a 70 player: 350 is 70 × 5 for the ×5 smins field, and
                ' 70 each goes to dds and dls.
                dds = dds + (10 * 7)
                ' Because an empty DB box also adds 70 to dls, the /4 later always divides four
                ' contributions, as long as each DB box is either empty or matches a slot.
                dls = dls + (10 * 7)
            End If
            ' The second, third and fourth DB boxes use the same slots, weights and defaults as
            ' the first. All four DB boxes count at either baseDstarters index.
            If DBstarter2.Text <> "(none)" And DBstarter2.Text <> "" Then
                ' The second DB box adds into the same running totals as the first, with no reset
                ' in between. Since every step only adds, the order of the four DB blocks has no
                ' effect on the sums.
                Select Case DBstarter2.Text
                    Case vraw(268)
                        smins = smins + (CInt(vraw(269)) * 5)
                        dds = dds + CInt(vraw(271))
                        dls = dls + CInt(vraw(270))
                    Case vraw(277)
                        smins = smins + (CInt(vraw(278)) * 5)
                        dds = dds + CInt(vraw(280))
                        dls = dls + CInt(vraw(279))
                    Case vraw(286)
                        smins = smins + (CInt(vraw(287)) * 5)
                        dds = dds + CInt(vraw(289))
                        dls = dls + CInt(vraw(288))
                    Case vraw(295)
                        smins = smins + (CInt(vraw(296)) * 5)
                        dds = dds + CInt(vraw(298))
                        dls = dls + CInt(vraw(297))
                    Case vraw(304)
                        smins = smins + (CInt(vraw(305)) * 5)
                        dds = dds + CInt(vraw(307))
                        dls = dls + CInt(vraw(306))
                    Case vraw(313)
                        smins = smins + (CInt(vraw(314)) * 5)
                        dds = dds + CInt(vraw(316))
                        dls = dls + CInt(vraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                dds = dds + (10 * 7)
                dls = dls + (10 * 7)
            End If
            ' Nothing stops two DB boxes from naming the same player. Each box is matched on its
            ' own, so that player's fields are added twice, once through each box, with the full
            ' ×5 weight each time.
            If DBstarter3.Text <> "(none)" And DBstarter3.Text <> "" Then
                Select Case DBstarter3.Text
                    Case vraw(268)
                        smins = smins + (CInt(vraw(269)) * 5)
                        dds = dds + CInt(vraw(271))
                        dls = dls + CInt(vraw(270))
                    Case vraw(277)
                        smins = smins + (CInt(vraw(278)) * 5)
                        dds = dds + CInt(vraw(280))
                        dls = dls + CInt(vraw(279))
                    Case vraw(286)
                        smins = smins + (CInt(vraw(287)) * 5)
                        dds = dds + CInt(vraw(289))
                        dls = dls + CInt(vraw(288))
                    Case vraw(295)
                        smins = smins + (CInt(vraw(296)) * 5)
                        dds = dds + CInt(vraw(298))
                        dls = dls + CInt(vraw(297))
                    Case vraw(304)
                        smins = smins + (CInt(vraw(305)) * 5)
                        dds = dds + CInt(vraw(307))
                        dls = dls + CInt(vraw(306))
                    Case vraw(313)
                        smins = smins + (CInt(vraw(314)) * 5)
                        dds = dds + CInt(vraw(316))
                        dls = dls + CInt(vraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                dds = dds + (10 * 7)
                dls = dls + (10 * 7)
            End If
            ' A filled box whose text matches no slot adds nothing to smins, dds or dls and takes
            ' no default, while the divisors still count it. At index 0, with the other boxes
            ' empty, such a box alone gives smins = (2380 + 420/7)/40 = 61, which the clamp lifts
            ' to 70. It also gives dls = 210, so dls/4 = 52.5.
            If DBstarter4.Text <> "(none)" And DBstarter4.Text <> "" Then
                Select Case DBstarter4.Text
                    Case vraw(268)
                        smins = smins + (CInt(vraw(269)) * 5)
                        dds = dds + CInt(vraw(271))
                        dls = dls + CInt(vraw(270))
                    Case vraw(277)
                        smins = smins + (CInt(vraw(278)) * 5)
                        dds = dds + CInt(vraw(280))
                        dls = dls + CInt(vraw(279))
                    Case vraw(286)
                        smins = smins + (CInt(vraw(287)) * 5)
                        dds = dds + CInt(vraw(289))
                        dls = dls + CInt(vraw(288))
                    Case vraw(295)
                        smins = smins + (CInt(vraw(296)) * 5)
                        dds = dds + CInt(vraw(298))
                        dls = dls + CInt(vraw(297))
                    Case vraw(304)
                        smins = smins + (CInt(vraw(305)) * 5)
                        dds = dds + CInt(vraw(307))
                        dls = dls + CInt(vraw(306))
                    Case vraw(313)
                        smins = smins + (CInt(vraw(314)) * 5)
                        dds = dds + CInt(vraw(316))
                        dls = dls + CInt(vraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                dds = dds + (10 * 7)
                dls = dls + (10 * 7)
            End If
            ' LB name slots are seven apart, from 322 to 357. Fields N+1 and N+3 both go into
            ' smins at ×2, so each LB carries a weight of 4 there. N+2 goes into saints at ×2.
            If LBstarter1.Text <> "(none)" And LBstarter1.Text <> "" Then
                ' LB fields N+1 and N+3 land in the same sum with the same weight. An LB with 80
                ' and 60 there therefore counts exactly like one with 70 and 70, since both pairs
                ' add 280 to smins.
                Select Case LBstarter1.Text
                    ' LB slots begin at 322. The name sits at N and the fields read are N+1 to
                    ' N+3, with the next name seven slots on at N+7.
                    Case vraw(322)
                        smins = smins + (CInt(vraw(323)) * 2)
                        smins = smins + (CInt(vraw(325)) * 2)
                        ' Field N+2 is the only LB field in saints. Its weight of 2, against the
                        ' DL's 3, means one LB moves DRR less than one DL. At index 0 with
                        ' everything else empty, an LB N+2 of 100 gives (1250 + 70)/18 = 73.33,
                        ' stored as 73. A DL N+2 of 100 gives (1280 + 70)/18 = 75.
                        saints = saints + (CInt(vraw(324)) * 2)
                    Case vraw(329)
                        smins = smins + (CInt(vraw(330)) * 2)
                        smins = smins + (CInt(vraw(332)) * 2)
                        saints = saints + (CInt(vraw(331)) * 2)
                    Case vraw(336)
                        smins = smins + (CInt(vraw(337)) * 2)
                        smins = smins + (CInt(vraw(339)) * 2)
                        saints = saints + (CInt(vraw(338)) * 2)
                    Case vraw(343)
                        smins = smins + (CInt(vraw(344)) * 2)
                        smins = smins + (CInt(vraw(346)) * 2)
                        saints = saints + (CInt(vraw(345)) * 2)
                    Case vraw(350)
                        smins = smins + (CInt(vraw(351)) * 2)
                        smins = smins + (CInt(vraw(353)) * 2)
                        saints = saints + (CInt(vraw(352)) * 2)
                    ' 357 is the last LB slot. Its fields run to 360, before the first DL name
                    ' slot at 364.
                    Case vraw(357)
                        smins = smins + (CInt(vraw(358)) * 2)
                        smins = smins + (CInt(vraw(360)) * 2)
                        saints = saints + (CInt(vraw(359)) * 2)

                End Select
            Else : smins = smins + (40 * 7)
                ' The empty-LB default equals a 70 player: 280 is 70 × 4 across the two ×2 smins
                ' fields, and 140 is 70 × 2 for saints.
                saints = saints + (20 * 7)
            End If
            ' The second and third LB boxes count at every baseDstarters index, unlike the fourth.
            ' At index 1 these three boxes are the entire LB share behind the divisors: 3×4 of
            ' smins' 37 and 3×2 of saints' 19.
            If LBstarter2.Text <> "(none)" And LBstarter2.Text <> "" Then
                Select Case LBstarter2.Text
                    Case vraw(322)
                        smins = smins + (CInt(vraw(323)) * 2)
                        smins = smins + (CInt(vraw(325)) * 2)
                        saints = saints + (CInt(vraw(324)) * 2)
                    Case vraw(329)
                        smins = smins + (CInt(vraw(330)) * 2)
                        smins = smins + (CInt(vraw(332)) * 2)
                        saints = saints + (CInt(vraw(331)) * 2)
                    Case vraw(336)
                        smins = smins + (CInt(vraw(337)) * 2)
                        smins = smins + (CInt(vraw(339)) * 2)
                        saints = saints + (CInt(vraw(338)) * 2)
                    Case vraw(343)
                        smins = smins + (CInt(vraw(344)) * 2)
                        smins = smins + (CInt(vraw(346)) * 2)
                        saints = saints + (CInt(vraw(345)) * 2)
                    Case vraw(350)
                        smins = smins + (CInt(vraw(351)) * 2)
                        smins = smins + (CInt(vraw(353)) * 2)
                        saints = saints + (CInt(vraw(352)) * 2)
                    Case vraw(357)
                        smins = smins + (CInt(vraw(358)) * 2)
                        smins = smins + (CInt(vraw(360)) * 2)
                        saints = saints + (CInt(vraw(359)) * 2)

                End Select
            Else : smins = smins + (40 * 7)
                saints = saints + (20 * 7)
            End If
            If LBstarter3.Text <> "(none)" And LBstarter3.Text <> "" Then
                Select Case LBstarter3.Text
                    Case vraw(322)
                        smins = smins + (CInt(vraw(323)) * 2)
                        smins = smins + (CInt(vraw(325)) * 2)
                        saints = saints + (CInt(vraw(324)) * 2)
                    Case vraw(329)
                        smins = smins + (CInt(vraw(330)) * 2)
                        smins = smins + (CInt(vraw(332)) * 2)
                        saints = saints + (CInt(vraw(331)) * 2)
                    Case vraw(336)
                        smins = smins + (CInt(vraw(337)) * 2)
                        smins = smins + (CInt(vraw(339)) * 2)
                        saints = saints + (CInt(vraw(338)) * 2)
                    Case vraw(343)
                        smins = smins + (CInt(vraw(344)) * 2)
                        smins = smins + (CInt(vraw(346)) * 2)
                        saints = saints + (CInt(vraw(345)) * 2)
                    Case vraw(350)
                        smins = smins + (CInt(vraw(351)) * 2)
                        smins = smins + (CInt(vraw(353)) * 2)
                        saints = saints + (CInt(vraw(352)) * 2)
                    Case vraw(357)
                        smins = smins + (CInt(vraw(358)) * 2)
                        smins = smins + (CInt(vraw(360)) * 2)
                        saints = saints + (CInt(vraw(359)) * 2)

                End Select
            Else : smins = smins + (40 * 7)
                saints = saints + (20 * 7)
            End If
            ' The fourth LB box is read, or defaulted when empty, only when baseDstarters is at
            ' index 0. At any other index it adds nothing at all, and the divisors at the end
            ' leave out its weight of 4 on smins and 2 on saints.
            If LBstarter4.Text <> "(none)" And baseDstarters.SelectedIndex = 0 And LBstarter4.Text <> "" Then
                ' The index test sits in the If condition itself. At index 1 a filled fourth LB
                ' box skips both this Select and the ElseIf below, so its name is never looked up
                ' and its fields are never converted.
                Select Case LBstarter4.Text
                    Case vraw(322)
                        smins = smins + (CInt(vraw(323)) * 2)
                        smins = smins + (CInt(vraw(325)) * 2)
                        saints = saints + (CInt(vraw(324)) * 2)
                    Case vraw(329)
                        smins = smins + (CInt(vraw(330)) * 2)
                        smins = smins + (CInt(vraw(332)) * 2)
                        saints = saints + (CInt(vraw(331)) * 2)
                    Case vraw(336)
                        smins = smins + (CInt(vraw(337)) * 2)
                        smins = smins + (CInt(vraw(339)) * 2)
                        saints = saints + (CInt(vraw(338)) * 2)
                    Case vraw(343)
                        smins = smins + (CInt(vraw(344)) * 2)
                        smins = smins + (CInt(vraw(346)) * 2)
                        saints = saints + (CInt(vraw(345)) * 2)
                    Case vraw(350)
                        smins = smins + (CInt(vraw(351)) * 2)
                        smins = smins + (CInt(vraw(353)) * 2)
                        saints = saints + (CInt(vraw(352)) * 2)
                    Case vraw(357)
                        smins = smins + (CInt(vraw(358)) * 2)
                        smins = smins + (CInt(vraw(360)) * 2)
                        saints = saints + (CInt(vraw(359)) * 2)

                End Select
            ElseIf (LBstarter4.Text = "(none)" Or LBstarter4.Text = "") And baseDstarters.SelectedIndex = 0 Then
                ' This default applies only at index 0, for the same reason the filled case above
                ' is gated.
                smins = smins + (40 * 7)
                saints = saints + (20 * 7)
            End If
            ' DL name slots are seven apart, from 364 to 399. Field N+1 goes into dds unweighted,
            ' N+3 into smins at ×1 and N+2 into saints at ×3. That ×3 is the heaviest saints
            ' weight on the defense.
            If DLstarter1.Text <> "(none)" And DLstarter1.Text <> "" Then

                ' One DL player touches all three defensive sums at once. Worked case at index 0:
                ' N+1 = 90, N+2 = 80 and N+3 = 60 in place of an empty box give dds 510, smins
                ' 2720 and saints 1220. Then smins = (2720 + 72.86)/40 = 69.82, stored as 70, and
                ' saints = (1290)/18 = 71.67, stored as 72.
                Select Case DLstarter1.Text
                    ' DL slots begin at 364 and are seven apart, like the LB slots. Each case
                    ' reads N+1, N+2 and N+3 behind its own name.
                    Case vraw(364)
                        dds = dds + CInt(vraw(365))
                        smins = smins + CInt(vraw(367))
                        saints = saints + (CInt(vraw(366)) * 3)
                    Case vraw(371)
                        dds = dds + CInt(vraw(372))
                        smins = smins + CInt(vraw(374))
                        saints = saints + (CInt(vraw(373)) * 3)
                    Case vraw(378)
                        dds = dds + CInt(vraw(379))
                        smins = smins + CInt(vraw(381))
                        saints = saints + (CInt(vraw(380)) * 3)
                    Case vraw(385)
                        dds = dds + CInt(vraw(386))
                        smins = smins + CInt(vraw(388))
                        saints = saints + (CInt(vraw(387)) * 3)
                    Case vraw(392)
                        dds = dds + CInt(vraw(393))
                        smins = smins + CInt(vraw(395))
                        saints = saints + (CInt(vraw(394)) * 3)
                    Case vraw(399)
                        dds = dds + CInt(vraw(400))
                        smins = smins + CInt(vraw(402))
                        saints = saints + (CInt(vraw(401)) * 3)

                End Select
            Else : dds = dds + (10 * 7)
                ' The empty-DL default equals a 70 player: 70 to dds, 70 (70 × 1) to smins and 210
                ' (70 × 3) to saints.
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            ' The first three DL boxes count at every index. At index 0 they make up the whole DL
            ' line: 3 of the 7 dds contributions and 9 of saints' 18.
            If DLstarter2.Text <> "(none)" And DLstarter2.Text <> "" Then

                Select Case DLstarter2.Text
                    Case vraw(364)
                        dds = dds + CInt(vraw(365))
                        smins = smins + CInt(vraw(367))
                        saints = saints + (CInt(vraw(366)) * 3)
                    Case vraw(371)
                        dds = dds + CInt(vraw(372))
                        smins = smins + CInt(vraw(374))
                        saints = saints + (CInt(vraw(373)) * 3)
                    Case vraw(378)
                        dds = dds + CInt(vraw(379))
                        smins = smins + CInt(vraw(381))
                        saints = saints + (CInt(vraw(380)) * 3)
                    Case vraw(385)
                        dds = dds + CInt(vraw(386))
                        smins = smins + CInt(vraw(388))
                        saints = saints + (CInt(vraw(387)) * 3)
                    Case vraw(392)
                        dds = dds + CInt(vraw(393))
                        smins = smins + CInt(vraw(395))
                        saints = saints + (CInt(vraw(394)) * 3)
                    Case vraw(399)
                        dds = dds + CInt(vraw(400))
                        smins = smins + CInt(vraw(402))
                        saints = saints + (CInt(vraw(401)) * 3)

                End Select
            Else : dds = dds + (10 * 7)
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            If DLstarter3.Text <> "(none)" And DLstarter3.Text <> "" Then

                Select Case DLstarter3.Text
                    Case vraw(364)
                        dds = dds + CInt(vraw(365))
                        smins = smins + CInt(vraw(367))
                        saints = saints + (CInt(vraw(366)) * 3)
                    Case vraw(371)
                        dds = dds + CInt(vraw(372))
                        smins = smins + CInt(vraw(374))
                        saints = saints + (CInt(vraw(373)) * 3)
                    Case vraw(378)
                        dds = dds + CInt(vraw(379))
                        smins = smins + CInt(vraw(381))
                        saints = saints + (CInt(vraw(380)) * 3)
                    Case vraw(385)
                        dds = dds + CInt(vraw(386))
                        smins = smins + CInt(vraw(388))
                        saints = saints + (CInt(vraw(387)) * 3)
                    Case vraw(392)
                        dds = dds + CInt(vraw(393))
                        smins = smins + CInt(vraw(395))
                        saints = saints + (CInt(vraw(394)) * 3)
                    Case vraw(399)
                        dds = dds + CInt(vraw(400))
                        smins = smins + CInt(vraw(402))
                        saints = saints + (CInt(vraw(401)) * 3)

                End Select
            Else : dds = dds + (10 * 7)
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            ' The fourth DL box follows the opposite rule and is read only at index 1. At index 0
            ' it adds nothing, which matches the 7-contributor dds average and the divisors chosen
            ' for that index.
            If DLstarter4.Text <> "(none)" And baseDstarters.SelectedIndex = 1 And DLstarter4.Text <> "" Then

                ' At index 0 a filled fourth DL box fails the If and also the ElseIf, so it is
                ' never looked up. None of its fields goes through CInt, so text in them that is
                ' not numeric cannot throw at that index.
                Select Case DLstarter4.Text
                    Case vraw(364)
                        dds = dds + CInt(vraw(365))
                        smins = smins + CInt(vraw(367))
                        saints = saints + (CInt(vraw(366)) * 3)
                    Case vraw(371)
                        dds = dds + CInt(vraw(372))
                        smins = smins + CInt(vraw(374))
                        saints = saints + (CInt(vraw(373)) * 3)
                    Case vraw(378)
                        dds = dds + CInt(vraw(379))
                        smins = smins + CInt(vraw(381))
                        saints = saints + (CInt(vraw(380)) * 3)
                    Case vraw(385)
                        dds = dds + CInt(vraw(386))
                        smins = smins + CInt(vraw(388))
                        saints = saints + (CInt(vraw(387)) * 3)
                    Case vraw(392)
                        dds = dds + CInt(vraw(393))
                        smins = smins + CInt(vraw(395))
                        saints = saints + (CInt(vraw(394)) * 3)
                    Case vraw(399)
                        dds = dds + CInt(vraw(400))
                        smins = smins + CInt(vraw(402))
                        saints = saints + (CInt(vraw(401)) * 3)

                End Select
            ElseIf (DLstarter4.Text = "(none)" Or DLstarter4.Text = "") And baseDstarters.SelectedIndex = 1 Then
                dds = dds + (10 * 7)
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            ' With baseDstarters at index 0 the defense reads four DB, four LB and three DL boxes.
            ' Each divisor equals the total weight fed into its sum, so the result is a weighted
            ' average. For smins that is DB 4×5=20, LB 4×4=16 and DL 3×1=3, plus the dds term,
            ' which is already averaged over its 7 contributors and so counts once: 40 in all. For
            ' saints it is LB 4×2=8 and DL 3×3=9, plus dls averaged over the 4 DB boxes: 18. With
            ' every box empty, smins is 4·350 + 4·280 + 3·70 = 2730 and dds is 490, so (2730 +
            ' 490/7)/40 = 2800/40 = 70, and saints is (1190 + 280/4)/18 = 1260/18 = 70. If a
            ' weight, a default or a box count changes, the divisor has to be summed again, or an
            ' all-70 lineup stops landing on 70. Worked case: one DB filled with fields 80, 60 and
            ' 90, the rest empty. Then smins is 400 + 1050 + 1120 + 210 = 2780 and dds is 90 + 420
            ' = 510, so (2780 + 72.86)/40 = 71.32, which is stored as 71.
            If baseDstarters.SelectedIndex = 0 Then
                ' Worked case at index 0: every DB N+1 field at 90 and all else empty give smins =
                ' 1800 + 1120 + 210 = 3130 and dds = 360 + 210 = 570. So (3130 + 81.43)/40 =
                ' 80.29, stored as 80. With the DB N+2 fields also at 90, dls/4 = 90, and saints =
                ' (1190 + 90)/18 = 71.11, stored as 71.
                smins = (smins + (dds / 7)) / (8 * 5)
                ' dls is summed over the four DB boxes only, so dividing it by 4 gives their plain
                ' average. That average then carries a weight of 1 in saints at either index.
                ' Worked case: a DB with 60 and three empty boxes give dls = 270, and 270/4 =
                ' 67.5.
                saints = (saints + (dls / 4)) / (3 * 6)
            Else
                ' Any index other than 0 uses these divisors, built for four DB, three LB and four
                ' DL boxes. For smins that is 20 + 3×4 + 4×1 + 1 = 37, with dds now spread over 8
                ' contributors. For saints it is 3×2 + 4×3 + 1 = 19, written here as 3*5+4. With
                ' every box empty, smins is (2520 + 560/8)/37 = 2590/37 = 70 and saints is (1260 +
                ' 280/4)/19 = 1330/19 = 70. Going from 40 to 37 is the fourth LB's 4 dropping out
                ' and a fourth DL's 1 coming in. Going from 18 to 19 is 2 out and 3 in.
                smins = (smins + (dds / 8)) / 37
                ' Only DB boxes feed dls, so the /4 term is the same at every index. The index
                ' changes only which LB and DL boxes fill saints. Worked case at index 1: one DL's
                ' N+2 at 100 with all else empty gives saints = 1260 − 210 + 300 = 1350, and (1350
                ' + 70)/19 = 74.74, stored as 75.
                saints = (saints + (dls / 4)) / (3 * 5 + 4)
            End If

            'ACTUAL RATINGS!!

            If smins < 70 Then smins = 70 Else If smins > 100 Then smins = 100
            ' Like smins on the line above, saints is clamped only after the rounding division, so
            ' the label always holds a whole number from 70 to 100. Any average below 70 shows as
            ' 70.
            If saints < 70 Then saints = 70 Else If saints > 100 Then saints = 100
            ' DPR and DRR are set before any offensive box is read. If a conversion fails later in
            ' this call, the defensive labels are already new while ORR and OPR still hold the
            ' previous values. The Integer goes into Text by implicit string conversion.
            DPR.Text = smins
            ' DRR receives the saints value, built from LB N+2, DL N+2 and the DB dls average. DPR
            ' above receives smins, built from DB N+1, both LB N+1 and N+3 fields, DL N+3 and the
            ' pooled dds average.
            DRR.Text = saints

            ' QB name slots are eight apart, from 28 to 52. Field N+1 goes into ogp at ×6, the
            ' largest passing weight, and N+3 goes into orp at ×1.
            If QBstarter1.Text <> "(none)" And QBstarter1.Text <> "" Then

                ' Only one QB box is read, and its N+1 field carries 6 of ogp's 12, half the
                ' passing rating. Worked case: a QB at 94 with every WR box empty gives ogp = 564
                ' + 420 = 984, and 984/12 = 82.
                Select Case QBstarter1.Text
                    ' QB name slots are 28, 36, 44 and 52, the only four QB candidates searched. A
                    ' QB name that appears at no other slot in the array is never found.
                    Case vraw(28)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(vraw(29)) * 6)
                        ' The QB's N+3 field is its only orp input, at weight 1 of 7. A 100 there
                        ' with both RB boxes empty gives (100 + 280 + 140)/7 = 74.29, rounded to
                        ' 74.
                        orp = orp + CInt(vraw(31))
                        wrrat = wrrat + 1
                    Case vraw(36)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(vraw(37)) * 6)
                        orp = orp + CInt(vraw(39))
                        wrrat = wrrat + 1
                    Case vraw(44)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(vraw(45)) * 6)
                        orp = orp + CInt(vraw(47))
                        wrrat = wrrat + 1
                    Case vraw(52)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(vraw(53)) * 6)
                        orp = orp + CInt(vraw(55))
                        wrrat = wrrat + 1


                End Select
            Else
                ' The empty-QB default matches a 70 player on both sums: 420 (70 × 6) to ogp and
                ' 70 to orp.
                wrtes = wrtes + 6
                ogp = ogp + 70 * 6
                orp = orp + 70
                wrrat = wrrat + 1
            End If

            ' RB name slots are eleven apart, thirteen of them from 60 to 192. The first RB box
            ' puts field N+1 into orp at ×4.
            If RBstarter1.Text <> "(none)" And RBstarter1.Text <> "" Then

                ' Worked case: a first RB of 90 with the QB and second RB boxes empty gives orp =
                ' 70 + 360 + 140 = 570. 570/7 = 81.43, which rounds to 81.
                Select Case RBstarter1.Text
                    ' Thirteen slots are searched, 60 to 192 in steps of 11. The WR boxes look in
                    ' this same set of slots, so a name here is accepted in either kind of box.
                    Case vraw(60)
                        orp = orp + (CInt(vraw(61)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(71)
                        orp = orp + (CInt(vraw(72)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(82)
                        orp = orp + (CInt(vraw(83)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(93)
                        orp = orp + (CInt(vraw(94)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(104)
                        orp = orp + (CInt(vraw(105)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(115)
                        orp = orp + (CInt(vraw(116)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(126)
                        orp = orp + (CInt(vraw(127)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(137)
                        orp = orp + (CInt(vraw(138)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(148)
                        orp = orp + (CInt(vraw(149)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(159)
                        orp = orp + (CInt(vraw(160)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(170)
                        orp = orp + (CInt(vraw(171)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(181)
                        orp = orp + (CInt(vraw(182)) * 4)
                        wrrat = wrrat + 2
                    Case vraw(192)
                        orp = orp + (CInt(vraw(193)) * 4)
                        wrrat = wrrat + 2


                End Select
            Else
                ' An empty first RB box adds 280, the same as a 70 player at ×4. With the QB and
                ' both RB boxes empty, orp is 70 + 280 + 140 = 490, and 490/7 = 70.
                orp = orp + 70 * 4
                wrrat = wrrat + 2
            End If
            ' The second RB box reads the same field as the first at half the weight, ×2. Together
            ' with the QB's ×1 that makes the 7 orp is divided by.
            If RBstarter2.Text <> "(none)" And RBstarter2.Text <> "" Then

                ' The weights differ by box, so swapping two running backs changes orp. With 90 in
                ' the first box and 70 in the second, orp is 570/7, which rounds to 81. With 70
                ' first and 90 second, it is 70 + 280 + 180 = 530, and 530/7 = 75.71, which rounds
                ' to 76.
                Select Case RBstarter2.Text
                    Case vraw(60)
                        ' Nothing prevents both RB boxes from naming the same player. That
                        ' player's N+1 field then counts with weight 4 + 2 = 6 of the 7.
                        orp = orp + (CInt(vraw(61)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(71)
                        orp = orp + (CInt(vraw(72)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(82)
                        orp = orp + (CInt(vraw(83)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(93)
                        orp = orp + (CInt(vraw(94)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(104)
                        orp = orp + (CInt(vraw(105)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(115)
                        orp = orp + (CInt(vraw(116)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(126)
                        orp = orp + (CInt(vraw(127)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(137)
                        orp = orp + (CInt(vraw(138)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(148)
                        orp = orp + (CInt(vraw(149)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(159)
                        orp = orp + (CInt(vraw(160)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(170)
                        orp = orp + (CInt(vraw(171)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(181)
                        orp = orp + (CInt(vraw(182)) * 2)
                        wrrat = wrrat + 2
                    Case vraw(192)
                        orp = orp + (CInt(vraw(193)) * 2)
                        wrrat = wrrat + 2


                End Select

            Else
                orp = orp + 70 * 2
                wrrat = wrrat + 2
            End If


            ' The WR boxes match against the same name slots as the RB boxes, eleven apart from 60
            ' to 192, but read the field at N+5 instead of N+1. The list starts at slot 115 and
            ' wraps round to 60..104. Select Case stops at the first equal slot, so if two slots
            ' hold the same name, the one listed earlier here is used. The three WR boxes weigh 3,
            ' 2 and 1, which with the QB's 6 make up the 12 that ogp is divided by.
            If WRstarter1.Text <> "(none)" And WRstarter1.Text <> "" Then

                ' Worked case: WR fields of 90, 80 and 60 in the three boxes, with a QB of 70,
                ' give ogp = 420 + 270 + 160 + 60 = 910. 910/12 = 75.83, which rounds to 76.
                Select Case WRstarter1.Text
                    ' Slot 115 is the first one tried for WR boxes. Its passing field is 120, five
                    ' past the name, and each later case keeps that N+5 offset from its own slot.
                    Case vraw(115)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(120)) * 3)
                    Case vraw(126)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(131)) * 3)
                    Case vraw(137)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(142)) * 3)
                    Case vraw(148)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(153)) * 3)
                    Case vraw(159)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(164)) * 3)
                    Case vraw(170)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(175)) * 3)
                    Case vraw(181)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(186)) * 3)
                    Case vraw(192)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(197)) * 3)
                    Case vraw(60)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(65)) * 3)
                    Case vraw(71)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(76)) * 3)
                    Case vraw(82)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(87)) * 3)
                    Case vraw(93)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(98)) * 3)
                    Case vraw(104)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(109)) * 3)


                End Select
            Else
                wrtes = wrtes + 1
                ' The empty-WR defaults are 70 × 3, 70 × 2 and 70 × 1 in this box and the next
                ' two, matching each box's weight.
                ogp = ogp + 70 * 3
            End If

            If WRstarter2.Text <> "(none)" And WRstarter2.Text <> "" Then

                ' Weights of 3, 2 and 1 make box order matter. A 90 in the first box and a 60 in
                ' the third contribute 270 + 60 = 330. Reversed, they contribute 180 + 90 = 270.
                ' The gap of 60 is worth 5 points after /12.
                Select Case WRstarter2.Text
                    Case vraw(115)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(120)) * 2)
                    Case vraw(126)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(131)) * 2)
                    Case vraw(137)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(142)) * 2)
                    Case vraw(148)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(153)) * 2)
                    Case vraw(159)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(164)) * 2)
                    Case vraw(170)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(175)) * 2)
                    Case vraw(181)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(186)) * 2)
                    Case vraw(192)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(197)) * 2)
                    Case vraw(60)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(65)) * 2)
                    Case vraw(71)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(76)) * 2)
                    Case vraw(82)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(87)) * 2)
                    Case vraw(93)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(98)) * 2)
                    Case vraw(104)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(109)) * 2)


                End Select
            Else
                wrtes = wrtes + 1
                ogp = ogp + 70 * 2
            End If

            If WRstarter3.Text <> "(none)" And WRstarter3.Text <> "" Then

                ' The same player in two WR boxes is added twice, once with each box's weight,
                ' because every box is matched on its own.
                Select Case WRstarter3.Text
                    Case vraw(115)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(120)) * 1)
                    Case vraw(126)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(131)) * 1)
                    Case vraw(137)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(142)) * 1)
                    Case vraw(148)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(153)) * 1)
                    Case vraw(159)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(164)) * 1)
                    Case vraw(170)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(175)) * 1)
                    Case vraw(181)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(186)) * 1)
                    Case vraw(192)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(197)) * 1)
                    Case vraw(60)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(65)) * 1)
                    Case vraw(71)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(76)) * 1)
                    Case vraw(82)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(87)) * 1)
                    Case vraw(93)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(98)) * 1)
                    Case vraw(104)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(vraw(109)) * 1)


                End Select
            Else
                wrtes = wrtes + 1
                ogp = ogp + 70 * 1
            End If
            ' The weighted offensive sums become averages here. orp divides by QB 1 + first RB 4 +
            ' second RB 2 = 7. ogp divides by QB 6 + WR 3 + 2 + 1 = 12. Math.Round on a Decimal
            ' sends halves to the even neighbor. orp is a whole number, so orp/7 never sits
            ' exactly on a half, but ogp/12 can: 846/12 = 70.5 gives 70 and 858/12 = 71.5 gives
            ' 72. With every passing box empty, ogp is 420 + 210 + 140 + 70 = 840, and 840/12 =
            ' 70. Worked orp: a QB field of 80, a first RB field of 90 and a second RB field of 70
            ' give 80 + 360 + 140 = 580, and 580/7 = 82.86 rounds to 83.
            orp = Math.Round(orp / 7)
            ' These sums are whole numbers divided in Decimal, so only a true half counts as one.
            ' For example, 860/12 = 71.67 rounds to 72 with no binary fraction error in the way.
            ogp = Math.Round(ogp / 12)


            ' The OL boxes come after the division on purpose. Their fields are added as
            ' whole-point offsets rather than weighted into the average. Each filled box adds its
            ' N+1 field to orp and its N+2 field to ogp unchanged. If this moved above the
            ' division, every offset would shrink by a factor of 7 or 12. OL name slots are five
            ' apart, from 469 to 504.
            If OLstarter1.Text <> "(none)" And OLstarter1.Text <> "" Then
                ' Worked case: five matched OL boxes with N+1 fields 2, 1, 0, 3 and 1 add 7 to
                ' orp, so an averaged 81 shows 88. The N+2 fields move ogp separately.
                Select Case OLstarter1.Text
                    ' OL name slots begin at 469 and step by 5. Each case reads N+1 for orp and
                    ' N+2 for ogp behind its own name.
                    Case vraw(469)
                        ' Decimal plus Integer stays a whole Decimal, so no rounding happens here.
                        ' An OL field of 2 moves the label by exactly 2, up to the clamp.
                        orp = orp + CInt(vraw(470))
                        ogp = ogp + CInt(vraw(471))
                    Case vraw(474)
                        orp = orp + CInt(vraw(475))
                        ogp = ogp + CInt(vraw(476))
                    Case vraw(479)
                        orp = orp + CInt(vraw(480))
                        ogp = ogp + CInt(vraw(481))
                    Case vraw(484)
                        orp = orp + CInt(vraw(485))
                        ogp = ogp + CInt(vraw(486))
                    Case vraw(489)
                        orp = orp + CInt(vraw(490))
                        ogp = ogp + CInt(vraw(491))
                    Case vraw(494)
                        orp = orp + CInt(vraw(495))
                        ogp = ogp + CInt(vraw(496))
                    Case vraw(499)
                        orp = orp + CInt(vraw(500))
                        ogp = ogp + CInt(vraw(501))
                    Case vraw(504)
                        orp = orp + CInt(vraw(505))
                        ogp = ogp + CInt(vraw(506))


                End Select
            Else
                ' An empty OL box costs one point on both ratings, so five empty boxes cost 5.
                ' Worked case: an average of 83 with three filled boxes of +2, +1 and 0 and two
                ' empty ones gives 83 + 3 − 2 = 84 before clamping.
                orp = orp - 1
                ogp = ogp - 1
            End If


            ' A filled OL box whose text matches no slot changes neither rating. It avoids the −1
            ' of an empty box and adds no offset, so it counts like a lineman with both fields at
            ' 0.
            If OLstarter2.Text <> "(none)" And OLstarter2.Text <> "" Then
                Select Case OLstarter2.Text
                    Case vraw(469)
                        orp = orp + CInt(vraw(470))
                        ogp = ogp + CInt(vraw(471))
                    Case vraw(474)
                        orp = orp + CInt(vraw(475))
                        ogp = ogp + CInt(vraw(476))
                    Case vraw(479)
                        orp = orp + CInt(vraw(480))
                        ogp = ogp + CInt(vraw(481))
                    Case vraw(484)
                        orp = orp + CInt(vraw(485))
                        ogp = ogp + CInt(vraw(486))
                    Case vraw(489)
                        orp = orp + CInt(vraw(490))
                        ogp = ogp + CInt(vraw(491))
                    Case vraw(494)
                        orp = orp + CInt(vraw(495))
                        ogp = ogp + CInt(vraw(496))
                    Case vraw(499)
                        orp = orp + CInt(vraw(500))
                        ogp = ogp + CInt(vraw(501))
                    Case vraw(504)
                        orp = orp + CInt(vraw(505))
                        ogp = ogp + CInt(vraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If

            ' The OL offsets are not averaged, so their effect grows with the number of boxes.
            ' Five boxes at +3 add 15, lifting a 70 average to 85.
            If OLstarter3.Text <> "(none)" And OLstarter3.Text <> "" Then
                Select Case OLstarter3.Text
                    Case vraw(469)
                        orp = orp + CInt(vraw(470))
                        ogp = ogp + CInt(vraw(471))
                    Case vraw(474)
                        orp = orp + CInt(vraw(475))
                        ogp = ogp + CInt(vraw(476))
                    Case vraw(479)
                        orp = orp + CInt(vraw(480))
                        ogp = ogp + CInt(vraw(481))
                    Case vraw(484)
                        orp = orp + CInt(vraw(485))
                        ogp = ogp + CInt(vraw(486))
                    Case vraw(489)
                        orp = orp + CInt(vraw(490))
                        ogp = ogp + CInt(vraw(491))
                    Case vraw(494)
                        orp = orp + CInt(vraw(495))
                        ogp = ogp + CInt(vraw(496))
                    Case vraw(499)
                        orp = orp + CInt(vraw(500))
                        ogp = ogp + CInt(vraw(501))
                    Case vraw(504)
                        orp = orp + CInt(vraw(505))
                        ogp = ogp + CInt(vraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If

            ' The 70 floor absorbs the empty-box penalty at the bottom. An average of 70 with five
            ' empty OL boxes reaches 65 and is shown as 70.
            If OLstarter4.Text <> "(none)" And OLstarter4.Text <> "" Then
                Select Case OLstarter4.Text
                    Case vraw(469)
                        orp = orp + CInt(vraw(470))
                        ogp = ogp + CInt(vraw(471))
                    Case vraw(474)
                        orp = orp + CInt(vraw(475))
                        ogp = ogp + CInt(vraw(476))
                    Case vraw(479)
                        orp = orp + CInt(vraw(480))
                        ogp = ogp + CInt(vraw(481))
                    Case vraw(484)
                        orp = orp + CInt(vraw(485))
                        ogp = ogp + CInt(vraw(486))
                    Case vraw(489)
                        orp = orp + CInt(vraw(490))
                        ogp = ogp + CInt(vraw(491))
                    Case vraw(494)
                        orp = orp + CInt(vraw(495))
                        ogp = ogp + CInt(vraw(496))
                    Case vraw(499)
                        orp = orp + CInt(vraw(500))
                        ogp = ogp + CInt(vraw(501))
                    Case vraw(504)
                        orp = orp + CInt(vraw(505))
                        ogp = ogp + CInt(vraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If

            ' All five OL boxes search the same eight slots. Unlike the defense's fourth boxes,
            ' OLstarter5 counts at every baseDstarters index, because nothing on offense depends
            ' on baseDstarters.
            If OLstarter5.Text <> "(none)" And OLstarter5.Text <> "" Then
                Select Case OLstarter5.Text
                    Case vraw(469)
                        orp = orp + CInt(vraw(470))
                        ogp = ogp + CInt(vraw(471))
                    Case vraw(474)
                        orp = orp + CInt(vraw(475))
                        ogp = ogp + CInt(vraw(476))
                    Case vraw(479)
                        orp = orp + CInt(vraw(480))
                        ogp = ogp + CInt(vraw(481))
                    Case vraw(484)
                        orp = orp + CInt(vraw(485))
                        ogp = ogp + CInt(vraw(486))
                    Case vraw(489)
                        orp = orp + CInt(vraw(490))
                        ogp = ogp + CInt(vraw(491))
                    Case vraw(494)
                        orp = orp + CInt(vraw(495))
                        ogp = ogp + CInt(vraw(496))
                    Case vraw(499)
                        orp = orp + CInt(vraw(500))
                        ogp = ogp + CInt(vraw(501))
                    Case vraw(504)
                        orp = orp + CInt(vraw(505))
                        ogp = ogp + CInt(vraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If
            ' The clamp comes after the OL offsets, so no offset can push a shown rating past 100
            ' or below 70. An average of 98 with +4 in offsets shows 100.
            If orp > 100 Then orp = 100 Else If orp < 70 Then orp = 70
            ' The offensive clamps test the upper bound first and the defensive ones the lower.
            ' Since 70 is below 100, at most one branch can fire, and the result is the same
            ' either way.
            If ogp > 100 Then ogp = 100 Else If ogp < 70 Then ogp = 70
            ' orp and ogp hold whole values by this point, so Convert.ToInt32 only changes the
            ' type before the implicit string conversion into Text.
            ORR.Text = Convert.ToInt32(orp)
            OPR.Text = Convert.ToInt32(ogp)

            ORR.Text = Convert.ToInt32(orp)
            OPR.Text = Convert.ToInt32(ogp)
        Else
            ' From here the hraw roster goes through exactly the steps above, with the same name
            ' slots, field offsets, weights, empty defaults, index gates and divisors.
            If DBstarter1.Text <> "(none)" And DBstarter1.Text <> "" Then
                ' hraw is read with exactly vraw's layout: DB names at 268 to 313 with fields N+1
                ' to N+3. Both arrays must share that layout for the same code to rate either
                ' roster.
                Select Case DBstarter1.Text
                    Case hraw(268)
                        ' smins, dds and dls are locals of this call. A conversion that throws
                        ' anywhere in the defensive part of this branch leaves all four labels as
                        ' they were before the call.
                        smins = smins + (CInt(hraw(269)) * 5)
                        dds = dds + CInt(hraw(271))
                        dls = dls + CInt(hraw(270))
                    Case hraw(277)
                        smins = smins + (CInt(hraw(278)) * 5)
                        dds = dds + CInt(hraw(280))
                        dls = dls + CInt(hraw(279))
                    Case hraw(286)
                        smins = smins + (CInt(hraw(287)) * 5)
                        dds = dds + CInt(hraw(289))
                        dls = dls + CInt(hraw(288))
                    Case hraw(295)
                        smins = smins + (CInt(hraw(296)) * 5)
                        dds = dds + CInt(hraw(298))
                        dls = dls + CInt(hraw(297))
                    Case hraw(304)
                        smins = smins + (CInt(hraw(305)) * 5)
                        dds = dds + CInt(hraw(307))
                        dls = dls + CInt(hraw(306))
                    Case hraw(313)
                        smins = smins + (CInt(hraw(314)) * 5)
                        dds = dds + CInt(hraw(316))
                        dls = dls + CInt(hraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                dds = dds + (10 * 7)
                dls = dls + (10 * 7)
            End If
            ' The DB boxes are the same controls for both rosters; only the array the names are
            ' looked up in changes. A name that appears only in vraw matches no slot here and is
            ' treated like any other unmatched filled box.
            If DBstarter2.Text <> "(none)" And DBstarter2.Text <> "" Then
                Select Case DBstarter2.Text
                    Case hraw(268)
                        smins = smins + (CInt(hraw(269)) * 5)
                        dds = dds + CInt(hraw(271))
                        dls = dls + CInt(hraw(270))
                    Case hraw(277)
                        smins = smins + (CInt(hraw(278)) * 5)
                        dds = dds + CInt(hraw(280))
                        dls = dls + CInt(hraw(279))
                    Case hraw(286)
                        smins = smins + (CInt(hraw(287)) * 5)
                        dds = dds + CInt(hraw(289))
                        dls = dls + CInt(hraw(288))
                    Case hraw(295)
                        smins = smins + (CInt(hraw(296)) * 5)
                        dds = dds + CInt(hraw(298))
                        dls = dls + CInt(hraw(297))
                    Case hraw(304)
                        smins = smins + (CInt(hraw(305)) * 5)
                        dds = dds + CInt(hraw(307))
                        dls = dls + CInt(hraw(306))
                    Case hraw(313)
                        smins = smins + (CInt(hraw(314)) * 5)
                        dds = dds + CInt(hraw(316))
                        dls = dls + CInt(hraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                dds = dds + (10 * 7)
                dls = dls + (10 * 7)
            End If
            ' Worked case at index 0: DB N+1 fields of 70, 70, 70 and 100 with the rest empty
            ' raise smins from 2730 to 2880. With dds at 490, (2880 + 70)/40 = 73.75, stored as
            ' 74.
            If DBstarter3.Text <> "(none)" And DBstarter3.Text <> "" Then
                Select Case DBstarter3.Text
                    Case hraw(268)
                        smins = smins + (CInt(hraw(269)) * 5)
                        dds = dds + CInt(hraw(271))
                        dls = dls + CInt(hraw(270))
                    Case hraw(277)
                        smins = smins + (CInt(hraw(278)) * 5)
                        dds = dds + CInt(hraw(280))
                        dls = dls + CInt(hraw(279))
                    Case hraw(286)
                        smins = smins + (CInt(hraw(287)) * 5)
                        dds = dds + CInt(hraw(289))
                        dls = dls + CInt(hraw(288))
                    Case hraw(295)
                        smins = smins + (CInt(hraw(296)) * 5)
                        dds = dds + CInt(hraw(298))
                        dls = dls + CInt(hraw(297))
                    Case hraw(304)
                        smins = smins + (CInt(hraw(305)) * 5)
                        dds = dds + CInt(hraw(307))
                        dls = dls + CInt(hraw(306))
                    Case hraw(313)
                        smins = smins + (CInt(hraw(314)) * 5)
                        dds = dds + CInt(hraw(316))
                        dls = dls + CInt(hraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                dds = dds + (10 * 7)
                dls = dls + (10 * 7)
            End If
            ' The four DB boxes count at both indexes. They give 20 of smins' divisor whether it
            ' is 40 or 37, and all of the dls average in saints.
            If DBstarter4.Text <> "(none)" And DBstarter4.Text <> "" Then
                Select Case DBstarter4.Text
                    Case hraw(268)
                        smins = smins + (CInt(hraw(269)) * 5)
                        dds = dds + CInt(hraw(271))
                        dls = dls + CInt(hraw(270))
                    Case hraw(277)
                        smins = smins + (CInt(hraw(278)) * 5)
                        dds = dds + CInt(hraw(280))
                        dls = dls + CInt(hraw(279))
                    Case hraw(286)
                        smins = smins + (CInt(hraw(287)) * 5)
                        dds = dds + CInt(hraw(289))
                        dls = dls + CInt(hraw(288))
                    Case hraw(295)
                        smins = smins + (CInt(hraw(296)) * 5)
                        dds = dds + CInt(hraw(298))
                        dls = dls + CInt(hraw(297))
                    Case hraw(304)
                        smins = smins + (CInt(hraw(305)) * 5)
                        dds = dds + CInt(hraw(307))
                        dls = dls + CInt(hraw(306))
                    Case hraw(313)
                        smins = smins + (CInt(hraw(314)) * 5)
                        dds = dds + CInt(hraw(316))
                        dls = dls + CInt(hraw(315))


                End Select
            Else : smins = smins + (50 * 7)
                dds = dds + (10 * 7)
                dls = dls + (10 * 7)
            End If
            ' Worked case at index 0: one LB with 90, 80 and 100 in N+1, N+2 and N+3 replaces 280
            ' with 380 in smins and 140 with 160 in saints. So smins = (2830 + 70)/40 = 72.5,
            ' stored as 72 by round-half-even. saints = (1210 + 70)/18 = 71.11, stored as 71.
            If LBstarter1.Text <> "(none)" And LBstarter1.Text <> "" Then
                Select Case LBstarter1.Text
                    Case hraw(322)
                        smins = smins + (CInt(hraw(323)) * 2)
                        smins = smins + (CInt(hraw(325)) * 2)
                        saints = saints + (CInt(hraw(324)) * 2)
                    Case hraw(329)
                        smins = smins + (CInt(hraw(330)) * 2)
                        smins = smins + (CInt(hraw(332)) * 2)
                        saints = saints + (CInt(hraw(331)) * 2)
                    Case hraw(336)
                        smins = smins + (CInt(hraw(337)) * 2)
                        smins = smins + (CInt(hraw(339)) * 2)
                        saints = saints + (CInt(hraw(338)) * 2)
                    Case hraw(343)
                        smins = smins + (CInt(hraw(344)) * 2)
                        smins = smins + (CInt(hraw(346)) * 2)
                        saints = saints + (CInt(hraw(345)) * 2)
                    Case hraw(350)
                        smins = smins + (CInt(hraw(351)) * 2)
                        smins = smins + (CInt(hraw(353)) * 2)
                        saints = saints + (CInt(hraw(352)) * 2)
                    Case hraw(357)
                        smins = smins + (CInt(hraw(358)) * 2)
                        smins = smins + (CInt(hraw(360)) * 2)
                        saints = saints + (CInt(hraw(359)) * 2)

                End Select
            Else
                smins = smins + (40 * 7)
                saints = saints + (20 * 7)
            End If
            If LBstarter2.Text <> "(none)" And LBstarter2.Text <> "" Then
                Select Case LBstarter2.Text
                    Case hraw(322)
                        smins = smins + (CInt(hraw(323)) * 2)
                        smins = smins + (CInt(hraw(325)) * 2)
                        saints = saints + (CInt(hraw(324)) * 2)
                    Case hraw(329)
                        smins = smins + (CInt(hraw(330)) * 2)
                        smins = smins + (CInt(hraw(332)) * 2)
                        saints = saints + (CInt(hraw(331)) * 2)
                    Case hraw(336)
                        smins = smins + (CInt(hraw(337)) * 2)
                        smins = smins + (CInt(hraw(339)) * 2)
                        saints = saints + (CInt(hraw(338)) * 2)
                    Case hraw(343)
                        smins = smins + (CInt(hraw(344)) * 2)
                        smins = smins + (CInt(hraw(346)) * 2)
                        saints = saints + (CInt(hraw(345)) * 2)
                    Case hraw(350)
                        smins = smins + (CInt(hraw(351)) * 2)
                        smins = smins + (CInt(hraw(353)) * 2)
                        saints = saints + (CInt(hraw(352)) * 2)
                    Case hraw(357)
                        smins = smins + (CInt(hraw(358)) * 2)
                        smins = smins + (CInt(hraw(360)) * 2)
                        saints = saints + (CInt(hraw(359)) * 2)

                End Select
            Else
                smins = smins + (40 * 7)
                saints = saints + (20 * 7)
            End If
            If LBstarter3.Text <> "(none)" And LBstarter3.Text <> "" Then
                Select Case LBstarter3.Text
                    Case hraw(322)
                        smins = smins + (CInt(hraw(323)) * 2)
                        smins = smins + (CInt(hraw(325)) * 2)
                        saints = saints + (CInt(hraw(324)) * 2)
                    Case hraw(329)
                        smins = smins + (CInt(hraw(330)) * 2)
                        smins = smins + (CInt(hraw(332)) * 2)
                        saints = saints + (CInt(hraw(331)) * 2)
                    Case hraw(336)
                        smins = smins + (CInt(hraw(337)) * 2)
                        smins = smins + (CInt(hraw(339)) * 2)
                        saints = saints + (CInt(hraw(338)) * 2)
                    Case hraw(343)
                        smins = smins + (CInt(hraw(344)) * 2)
                        smins = smins + (CInt(hraw(346)) * 2)
                        saints = saints + (CInt(hraw(345)) * 2)
                    Case hraw(350)
                        smins = smins + (CInt(hraw(351)) * 2)
                        smins = smins + (CInt(hraw(353)) * 2)
                        saints = saints + (CInt(hraw(352)) * 2)
                    Case hraw(357)
                        smins = smins + (CInt(hraw(358)) * 2)
                        smins = smins + (CInt(hraw(360)) * 2)
                        saints = saints + (CInt(hraw(359)) * 2)

                End Select
            Else
                smins = smins + (40 * 7)
                saints = saints + (20 * 7)
            End If
            ' As in the vraw branch, the fourth LB box counts only at baseDstarters index 0.
            If LBstarter4.Text <> "(none)" And baseDstarters.SelectedIndex = 0 And LBstarter4.Text <> "" Then
                ' A filled fourth LB at index 0 that matches no hraw slot adds nothing here, yet
                ' it still counts in the 40 and 18 divisors. The ElseIf below catches only
                ' "(none)" or empty text.
                Select Case LBstarter4.Text
                    Case hraw(322)
                        smins = smins + (CInt(hraw(323)) * 2)
                        smins = smins + (CInt(hraw(325)) * 2)
                        saints = saints + (CInt(hraw(324)) * 2)
                    Case hraw(329)
                        smins = smins + (CInt(hraw(330)) * 2)
                        smins = smins + (CInt(hraw(332)) * 2)
                        saints = saints + (CInt(hraw(331)) * 2)
                    Case hraw(336)
                        smins = smins + (CInt(hraw(337)) * 2)
                        smins = smins + (CInt(hraw(339)) * 2)
                        saints = saints + (CInt(hraw(338)) * 2)
                    Case hraw(343)
                        smins = smins + (CInt(hraw(344)) * 2)
                        smins = smins + (CInt(hraw(346)) * 2)
                        saints = saints + (CInt(hraw(345)) * 2)
                    Case hraw(350)
                        smins = smins + (CInt(hraw(351)) * 2)
                        smins = smins + (CInt(hraw(353)) * 2)
                        saints = saints + (CInt(hraw(352)) * 2)
                    Case hraw(357)
                        smins = smins + (CInt(hraw(358)) * 2)
                        smins = smins + (CInt(hraw(360)) * 2)
                        saints = saints + (CInt(hraw(359)) * 2)

                End Select
            ElseIf (LBstarter4.Text = "(none)" Or LBstarter4.Text = "") And baseDstarters.SelectedIndex = 0 Then
                smins = smins + (40 * 7)
                saints = saints + (20 * 7)
            End If


            ' Worked case at index 1: one DL at 100 in all three fields, in place of an empty box,
            ' gives dds 590, smins 2550 and saints 1350. So smins = (2550 + 73.75)/37 = 70.91,
            ' stored as 71. saints = (1350 + 70)/19 = 74.74, stored as 75.
            If DLstarter1.Text <> "(none)" And DLstarter1.Text <> "" Then

                Select Case DLstarter1.Text
                    Case hraw(364)
                        dds = dds + CInt(hraw(365))
                        smins = smins + CInt(hraw(367))
                        saints = saints + (CInt(hraw(366)) * 3)
                    Case hraw(371)
                        dds = dds + CInt(hraw(372))
                        smins = smins + CInt(hraw(374))
                        saints = saints + (CInt(hraw(373)) * 3)
                    Case hraw(378)
                        dds = dds + CInt(hraw(379))
                        smins = smins + CInt(hraw(381))
                        saints = saints + (CInt(hraw(380)) * 3)
                    Case hraw(385)
                        dds = dds + CInt(hraw(386))
                        smins = smins + CInt(hraw(388))
                        saints = saints + (CInt(hraw(387)) * 3)
                    Case hraw(392)
                        dds = dds + CInt(hraw(393))
                        smins = smins + CInt(hraw(395))
                        saints = saints + (CInt(hraw(394)) * 3)
                    Case hraw(399)
                        dds = dds + CInt(hraw(400))
                        smins = smins + CInt(hraw(402))
                        saints = saints + (CInt(hraw(401)) * 3)

                End Select
            Else : dds = dds + (10 * 7)
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            If DLstarter2.Text <> "(none)" And DLstarter2.Text <> "" Then

                Select Case DLstarter2.Text
                    Case hraw(364)
                        dds = dds + CInt(hraw(365))
                        smins = smins + CInt(hraw(367))
                        saints = saints + (CInt(hraw(366)) * 3)
                    Case hraw(371)
                        dds = dds + CInt(hraw(372))
                        smins = smins + CInt(hraw(374))
                        saints = saints + (CInt(hraw(373)) * 3)
                    Case hraw(378)
                        dds = dds + CInt(hraw(379))
                        smins = smins + CInt(hraw(381))
                        saints = saints + (CInt(hraw(380)) * 3)
                    Case hraw(385)
                        dds = dds + CInt(hraw(386))
                        smins = smins + CInt(hraw(388))
                        saints = saints + (CInt(hraw(387)) * 3)
                    Case hraw(392)
                        dds = dds + CInt(hraw(393))
                        smins = smins + CInt(hraw(395))
                        saints = saints + (CInt(hraw(394)) * 3)
                    Case hraw(399)
                        dds = dds + CInt(hraw(400))
                        smins = smins + CInt(hraw(402))
                        saints = saints + (CInt(hraw(401)) * 3)

                End Select
            Else : dds = dds + (10 * 7)
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            If DLstarter3.Text <> "(none)" And DLstarter3.Text <> "" Then

                Select Case DLstarter3.Text
                    Case hraw(364)
                        dds = dds + CInt(hraw(365))
                        smins = smins + CInt(hraw(367))
                        saints = saints + (CInt(hraw(366)) * 3)
                    Case hraw(371)
                        dds = dds + CInt(hraw(372))
                        smins = smins + CInt(hraw(374))
                        saints = saints + (CInt(hraw(373)) * 3)
                    Case hraw(378)
                        dds = dds + CInt(hraw(379))
                        smins = smins + CInt(hraw(381))
                        saints = saints + (CInt(hraw(380)) * 3)
                    Case hraw(385)
                        dds = dds + CInt(hraw(386))
                        smins = smins + CInt(hraw(388))
                        saints = saints + (CInt(hraw(387)) * 3)
                    Case hraw(392)
                        dds = dds + CInt(hraw(393))
                        smins = smins + CInt(hraw(395))
                        saints = saints + (CInt(hraw(394)) * 3)
                    Case hraw(399)
                        dds = dds + CInt(hraw(400))
                        smins = smins + CInt(hraw(402))
                        saints = saints + (CInt(hraw(401)) * 3)

                End Select
            Else : dds = dds + (10 * 7)
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            ' As in the vraw branch, the fourth DL box counts only at baseDstarters index 1.
            If DLstarter4.Text <> "(none)" And baseDstarters.SelectedIndex = 1 And DLstarter4.Text <> "" Then

                ' At index 1 the fourth DL takes the place the fourth LB has at index 0. The
                ' defense therefore reads eleven boxes at either of those two indexes: 4 + 4 + 3
                ' or 4 + 3 + 4.
                Select Case DLstarter4.Text
                    Case hraw(364)
                        dds = dds + CInt(hraw(365))
                        smins = smins + CInt(hraw(367))
                        saints = saints + (CInt(hraw(366)) * 3)
                    Case hraw(371)
                        dds = dds + CInt(hraw(372))
                        smins = smins + CInt(hraw(374))
                        saints = saints + (CInt(hraw(373)) * 3)
                    Case hraw(378)
                        dds = dds + CInt(hraw(379))
                        smins = smins + CInt(hraw(381))
                        saints = saints + (CInt(hraw(380)) * 3)
                    Case hraw(385)
                        dds = dds + CInt(hraw(386))
                        smins = smins + CInt(hraw(388))
                        saints = saints + (CInt(hraw(387)) * 3)
                    Case hraw(392)
                        dds = dds + CInt(hraw(393))
                        smins = smins + CInt(hraw(395))
                        saints = saints + (CInt(hraw(394)) * 3)
                    Case hraw(399)
                        dds = dds + CInt(hraw(400))
                        smins = smins + CInt(hraw(402))
                        saints = saints + (CInt(hraw(401)) * 3)

                End Select
            ElseIf (DLstarter4.Text = "(none)" Or DLstarter4.Text = "") And baseDstarters.SelectedIndex = 1 Then
                dds = dds + (10 * 7)
                smins = smins + (10 * 7)
                saints = saints + (30 * 7)
            End If
            ' These divisors must stay equal to the vraw ones, 40 and 18 at index 0 and 37 and 19
            ' otherwise, so the two rosters share one scale.
            If baseDstarters.SelectedIndex = 0 Then
                smins = (smins + (dds / 7)) / (8 * 5)
                ' Rounding happens only on assignment to the Integer, so exact halves go to the
                ' even neighbor here too. A total of 1287 over 18 is 71.5 and becomes 72, while
                ' 1269/18 = 70.5 becomes 70.
                saints = (saints + (dls / 4)) / (3 * 6)
            Else
                ' At an index other than 0 or 1, such as -1 with nothing selected, neither fourth
                ' box is read and dds has seven contributions, but these divisors still apply.
                ' With every box empty, smins is (2450 + 490/8)/37 = 67.87 and saints is (1050 +
                ' 70)/19 = 58.95. They are stored as 68 and 59 and then lifted to 70 by the
                ' clamps.
                smins = (smins + (dds / 8)) / 37
                saints = (saints + (dls / 4)) / (3 * 5 + 4)
            End If

            'ACTUAL RATINGS!!

            If smins < 70 Then smins = 70 Else If smins > 100 Then smins = 100
            ' Because 69.5 rounds to 70 as the even neighbor, the floor only changes averages
            ' below 69.5. The ceiling only changes averages above 100.5, since 100.5 itself rounds
            ' to 100.
            If saints < 70 Then saints = 70 Else If saints > 100 Then saints = 100
            ' As in the vraw branch, the defensive labels are written before any offensive box is
            ' read.
            DPR.Text = smins
            DRR.Text = saints

            If QBstarter1.Text <> "(none)" And QBstarter1.Text <> "" Then

                ' The same four QB slots, 28, 36, 44 and 52, are searched in hraw. The QB's N+1
                ' field goes to ogp at ×6 and its N+3 field to orp at ×1.
                Select Case QBstarter1.Text
                    Case hraw(28)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(hraw(29)) * 6)
                        orp = orp + CInt(hraw(31))
                        wrrat = wrrat + 1
                    Case hraw(36)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(hraw(37)) * 6)
                        orp = orp + CInt(hraw(39))
                        wrrat = wrrat + 1
                    Case hraw(44)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(hraw(45)) * 6)
                        orp = orp + CInt(hraw(47))
                        wrrat = wrrat + 1
                    Case hraw(52)
                        wrtes = wrtes + 6
                        ogp = ogp + (CInt(hraw(53)) * 6)
                        orp = orp + CInt(hraw(55))
                        wrrat = wrrat + 1


                End Select
            Else
                wrtes = wrtes + 6
                ogp = ogp + 70 * 6
                orp = orp + 70
                wrrat = wrrat + 1
            End If

            If RBstarter1.Text <> "(none)" And RBstarter1.Text <> "" Then

                ' Worked case: a QB N+3 of 80 and a first RB of 75, with the second RB box empty,
                ' give 80 + 300 + 140 = 520. 520/7 = 74.29, which rounds to 74.
                Select Case RBstarter1.Text
                    Case hraw(60)
                        orp = orp + (CInt(hraw(61)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(71)
                        orp = orp + (CInt(hraw(72)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(82)
                        orp = orp + (CInt(hraw(83)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(93)
                        orp = orp + (CInt(hraw(94)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(104)
                        orp = orp + (CInt(hraw(105)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(115)
                        orp = orp + (CInt(hraw(116)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(126)
                        orp = orp + (CInt(hraw(127)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(137)
                        orp = orp + (CInt(hraw(138)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(148)
                        orp = orp + (CInt(hraw(149)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(159)
                        orp = orp + (CInt(hraw(160)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(170)
                        orp = orp + (CInt(hraw(171)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(181)
                        orp = orp + (CInt(hraw(182)) * 4)
                        wrrat = wrrat + 2
                    Case hraw(192)
                        orp = orp + (CInt(hraw(193)) * 4)
                        wrrat = wrrat + 2


                End Select
            Else
                orp = orp + 70 * 4
                wrrat = wrrat + 2
            End If
            If RBstarter2.Text <> "(none)" And RBstarter2.Text <> "" Then

                Select Case RBstarter2.Text
                    Case hraw(60)
                        orp = orp + (CInt(hraw(61)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(71)
                        orp = orp + (CInt(hraw(72)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(82)
                        orp = orp + (CInt(hraw(83)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(93)
                        orp = orp + (CInt(hraw(94)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(104)
                        orp = orp + (CInt(hraw(105)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(115)
                        orp = orp + (CInt(hraw(116)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(126)
                        orp = orp + (CInt(hraw(127)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(137)
                        orp = orp + (CInt(hraw(138)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(148)
                        orp = orp + (CInt(hraw(149)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(159)
                        orp = orp + (CInt(hraw(160)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(170)
                        orp = orp + (CInt(hraw(171)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(181)
                        orp = orp + (CInt(hraw(182)) * 2)
                        wrrat = wrrat + 2
                    Case hraw(192)
                        orp = orp + (CInt(hraw(193)) * 2)
                        wrrat = wrrat + 2


                End Select

            Else
                orp = orp + 70 * 2
                wrrat = wrrat + 2
            End If

            ' This uses the same WR case order as the vraw branch, starting at slot 115, so
            ' duplicate names resolve the same way for both rosters.
            If WRstarter1.Text <> "(none)" And WRstarter1.Text <> "" Then

                ' A player named in both an RB box and a WR box is read twice. Field N+1 goes to
                ' orp through the RB box, and field N+5 goes to ogp through the WR box.
                Select Case WRstarter1.Text
                    Case hraw(115)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(120)) * 3)
                    Case hraw(126)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(131)) * 3)
                    Case hraw(137)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(142)) * 3)
                    Case hraw(148)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(153)) * 3)
                    Case hraw(159)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(164)) * 3)
                    Case hraw(170)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(175)) * 3)
                    Case hraw(181)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(186)) * 3)
                    Case hraw(192)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(197)) * 3)
                    Case hraw(60)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(65)) * 3)
                    Case hraw(71)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(76)) * 3)
                    Case hraw(82)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(87)) * 3)
                    Case hraw(93)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(98)) * 3)
                    Case hraw(104)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(109)) * 3)


                End Select
            Else
                wrtes = wrtes + 1
                ogp = ogp + 70 * 3
            End If

            If WRstarter2.Text <> "(none)" And WRstarter2.Text <> "" Then

                Select Case WRstarter2.Text
                    Case hraw(115)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(120)) * 2)
                    Case hraw(126)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(131)) * 2)
                    Case hraw(137)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(142)) * 2)
                    Case hraw(148)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(153)) * 2)
                    Case hraw(159)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(164)) * 2)
                    Case hraw(170)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(175)) * 2)
                    Case hraw(181)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(186)) * 2)
                    Case hraw(192)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(197)) * 2)
                    Case hraw(60)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(65)) * 2)
                    Case hraw(71)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(76)) * 2)
                    Case hraw(82)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(87)) * 2)
                    Case hraw(93)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(98)) * 2)
                    Case hraw(104)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(109)) * 2)


                End Select
            Else
                wrtes = wrtes + 1
                ogp = ogp + 70 * 2
            End If

            If WRstarter3.Text <> "(none)" And WRstarter3.Text <> "" Then

                ' Worked case: all three WR boxes at 100 with an empty QB give ogp = 420 + 300 +
                ' 200 + 100 = 1020. 1020/12 = 85 exactly, so no rounding applies.
                Select Case WRstarter3.Text
                    Case hraw(115)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(120)) * 1)
                    Case hraw(126)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(131)) * 1)
                    Case hraw(137)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(142)) * 1)
                    Case hraw(148)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(153)) * 1)
                    Case hraw(159)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(164)) * 1)
                    Case hraw(170)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(175)) * 1)
                    Case hraw(181)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(186)) * 1)
                    Case hraw(192)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(197)) * 1)
                    Case hraw(60)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(65)) * 1)
                    Case hraw(71)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(76)) * 1)
                    Case hraw(82)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(87)) * 1)
                    Case hraw(93)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(98)) * 1)
                    Case hraw(104)
                        wrtes = wrtes + 1
                        ogp = ogp + (CInt(hraw(109)) * 1)


                End Select
            Else
                wrtes = wrtes + 1
                ogp = ogp + 70 * 1
            End If
            ' As above, ogp can land exactly on a half here and rounds to even: 846/12 gives 70.
            orp = Math.Round(orp / 7)
            ogp = Math.Round(ogp / 12)


            ' OL offsets come after the averaging here too, whole points with no weighting.
            If OLstarter1.Text <> "(none)" And OLstarter1.Text <> "" Then
                ' Each OL box changes both ratings, but through separate fields. One lineman can
                ' raise orp and leave ogp where it was: fields of 3 and 0 add 3 to orp only.
                Select Case OLstarter1.Text
                    Case hraw(469)
                        orp = orp + CInt(hraw(470))
                        ogp = ogp + CInt(hraw(471))
                    Case hraw(474)
                        orp = orp + CInt(hraw(475))
                        ogp = ogp + CInt(hraw(476))
                    Case hraw(479)
                        orp = orp + CInt(hraw(480))
                        ogp = ogp + CInt(hraw(481))
                    Case hraw(484)
                        orp = orp + CInt(hraw(485))
                        ogp = ogp + CInt(hraw(486))
                    Case hraw(489)
                        orp = orp + CInt(hraw(490))
                        ogp = ogp + CInt(hraw(491))
                    Case hraw(494)
                        orp = orp + CInt(hraw(495))
                        ogp = ogp + CInt(hraw(496))
                    Case hraw(499)
                        orp = orp + CInt(hraw(500))
                        ogp = ogp + CInt(hraw(501))
                    Case hraw(504)
                        orp = orp + CInt(hraw(505))
                        ogp = ogp + CInt(hraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If


            If OLstarter2.Text <> "(none)" And OLstarter2.Text <> "" Then
                Select Case OLstarter2.Text
                    Case hraw(469)
                        orp = orp + CInt(hraw(470))
                        ogp = ogp + CInt(hraw(471))
                    Case hraw(474)
                        orp = orp + CInt(hraw(475))
                        ogp = ogp + CInt(hraw(476))
                    Case hraw(479)
                        orp = orp + CInt(hraw(480))
                        ogp = ogp + CInt(hraw(481))
                    Case hraw(484)
                        orp = orp + CInt(hraw(485))
                        ogp = ogp + CInt(hraw(486))
                    Case hraw(489)
                        orp = orp + CInt(hraw(490))
                        ogp = ogp + CInt(hraw(491))
                    Case hraw(494)
                        orp = orp + CInt(hraw(495))
                        ogp = ogp + CInt(hraw(496))
                    Case hraw(499)
                        orp = orp + CInt(hraw(500))
                        ogp = ogp + CInt(hraw(501))
                    Case hraw(504)
                        orp = orp + CInt(hraw(505))
                        ogp = ogp + CInt(hraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If

            If OLstarter3.Text <> "(none)" And OLstarter3.Text <> "" Then
                Select Case OLstarter3.Text
                    Case hraw(469)
                        orp = orp + CInt(hraw(470))
                        ogp = ogp + CInt(hraw(471))
                    Case hraw(474)
                        orp = orp + CInt(hraw(475))
                        ogp = ogp + CInt(hraw(476))
                    Case hraw(479)
                        orp = orp + CInt(hraw(480))
                        ogp = ogp + CInt(hraw(481))
                    Case hraw(484)
                        orp = orp + CInt(hraw(485))
                        ogp = ogp + CInt(hraw(486))
                    Case hraw(489)
                        orp = orp + CInt(hraw(490))
                        ogp = ogp + CInt(hraw(491))
                    Case hraw(494)
                        orp = orp + CInt(hraw(495))
                        ogp = ogp + CInt(hraw(496))
                    Case hraw(499)
                        orp = orp + CInt(hraw(500))
                        ogp = ogp + CInt(hraw(501))
                    Case hraw(504)
                        orp = orp + CInt(hraw(505))
                        ogp = ogp + CInt(hraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If

            If OLstarter4.Text <> "(none)" And OLstarter4.Text <> "" Then
                Select Case OLstarter4.Text
                    Case hraw(469)
                        orp = orp + CInt(hraw(470))
                        ogp = ogp + CInt(hraw(471))
                    Case hraw(474)
                        orp = orp + CInt(hraw(475))
                        ogp = ogp + CInt(hraw(476))
                    Case hraw(479)
                        orp = orp + CInt(hraw(480))
                        ogp = ogp + CInt(hraw(481))
                    Case hraw(484)
                        orp = orp + CInt(hraw(485))
                        ogp = ogp + CInt(hraw(486))
                    Case hraw(489)
                        orp = orp + CInt(hraw(490))
                        ogp = ogp + CInt(hraw(491))
                    Case hraw(494)
                        orp = orp + CInt(hraw(495))
                        ogp = ogp + CInt(hraw(496))
                    Case hraw(499)
                        orp = orp + CInt(hraw(500))
                        ogp = ogp + CInt(hraw(501))
                    Case hraw(504)
                        orp = orp + CInt(hraw(505))
                        ogp = ogp + CInt(hraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If

            ' With every OL box empty, both ratings drop by 5. A lineup with every offensive box
            ' empty averages 70, reaches 65 after the penalties and is shown as 70 after the
            ' clamp.
            If OLstarter5.Text <> "(none)" And OLstarter5.Text <> "" Then
                Select Case OLstarter5.Text
                    Case hraw(469)
                        orp = orp + CInt(hraw(470))
                        ogp = ogp + CInt(hraw(471))
                    Case hraw(474)
                        orp = orp + CInt(hraw(475))
                        ogp = ogp + CInt(hraw(476))
                    Case hraw(479)
                        orp = orp + CInt(hraw(480))
                        ogp = ogp + CInt(hraw(481))
                    Case hraw(484)
                        orp = orp + CInt(hraw(485))
                        ogp = ogp + CInt(hraw(486))
                    Case hraw(489)
                        orp = orp + CInt(hraw(490))
                        ogp = ogp + CInt(hraw(491))
                    Case hraw(494)
                        orp = orp + CInt(hraw(495))
                        ogp = ogp + CInt(hraw(496))
                    Case hraw(499)
                        orp = orp + CInt(hraw(500))
                        ogp = ogp + CInt(hraw(501))
                    Case hraw(504)
                        orp = orp + CInt(hraw(505))
                        ogp = ogp + CInt(hraw(506))


                End Select
            Else
                orp = orp - 1
                ogp = ogp - 1
            End If
            ' The clamp to 70..100 stays last here as well, after every OL offset has been
            ' applied.
            If orp > 100 Then orp = 100 Else If orp < 70 Then orp = 70
            If ogp > 100 Then ogp = 100 Else If ogp < 70 Then ogp = 70
            ' Convert.ToInt32 on a whole Decimal returns the same number. The label therefore
            ' shows exactly the clamped value, from 70 to 100.
            ORR.Text = Convert.ToInt32(orp)
            OPR.Text = Convert.ToInt32(ogp)

            ORR.Text = Convert.ToInt32(orp)
            OPR.Text = Convert.ToInt32(ogp)
        End If

    End Sub

End Class
