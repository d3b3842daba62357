' Decides who recovers a fumble and how far the return goes, then hands the ball to the other
' side. Fumblereturnstart reads the yards of the play just run to choose a pool of defenders,
' draws one with a weighted roll built from each uninjured player's rating, and then looks that
' name up again to find his position group. The shared fumbleReturnRoll is adjusted by comparing
' entry 514 of the two teams' arrays, and it picks a distance range. That distance is clipped at
' the goal line and turned into the fumbleTier flags. The possession labels vposssb and hposssb
' are read throughout and swapped only near the end, after which the play-by-play text is set and
' Timer3 is started.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in three passes: pick the returner, look up his group and return entry, then roll and
    ''' clip the distance. All three passes test vposssb.Visible before the swap near the end.
    ''' Moving the swap earlier would make every later branch read the wrong team. The home and
    ''' visitor halves are mirror copies, so a change to one has to be made in the other as well.
    ''' </summary>
    Sub Fumblereturnstart()
        ' Group code of the chosen returner, set by the lookup after selection: 0 for the six
        ' backs, 1 for the six linebacker slots, 2 for the six linemen. It chooses among the
        ' distance ranges in the Case Else branch and, for 2, the narrower range in the 89 To 96
        ' branch.
        Dim fumbledumby As Integer = 0
        ' Yardage of the play that produced the fumble. It only chooses which pool of defenders
        ' can recover: deep in the backfield or near the line gives linemen and linebackers, 6 to
        ' 15 gives backs and linebackers, and anything else gives backs only.
        Dim personextraction As Integer = 0

        ' Any referrer other than "run" or "pass" falls through to Runyards, so an unset or
        ' unexpected value behaves like a run.
        If fumbleReferrer = "run" Then
            personextraction = Runyards
        ElseIf fumbleReferrer = "pass" Then
            personextraction = receiveryards
        Else
            personextraction = Runyards
        End If

        ' When vposssb is visible, the home arrays (hraw and the h injury flags) supply the
        ' recovering player. Otherwise the mirrored visitor block below is used. The routine hides
        ' this label only at the very end.
        If vposssb.Visible = True Then
            ' The ranges are inclusive, so 5 belongs to the first pool and 15 to the second.
            ' Values below -30 and above 15 both land in Case Else, which offers only the six
            ' backs.
            Select Case personextraction
                ' Slots 0-5 are the six linemen and slots 6-11 the six linebackers. Selection
                ' order follows slot order, and the names in the Select below have to stay in the
                ' same order.
                Case -30 To 5 'this is line of scrimmage is read all the way to a positive number into their own end zone
                    ' Declared with upper bound 11, so twelve slots. Each slot holds the top roll
                    ' value it owns, as a running total. An injured player gets 0, and since rolls
                    ' start at 1 that slot can never be chosen.
                    Dim hhdl(11) As Integer
                    ' Running weight total, starting at 1. After every slot is filled it is one
                    ' more than the highest bound, so Dice.Next(1, hhdlx) lands from 1 to that
                    ' bound.
                    Dim hhdlx As Integer = 1
                    ' Holds the roll. The loop below matches it against the cumulative bounds.
                    Dim hhdlt As Integer = 0
                    ' Slot cursor for the search. It starts at 0 and wraps after the last slot.
                    Dim hhdlc As Integer = 0


                    '........defensive linemen
                    If hDL1injured = False Then
                        ' Weight is the rating at name index + 4 plus 5, so even a zero rating
                        ' still gives a player a share. Example: a rating of 50 moves hhdlx from 1
                        ' to 56.
                        hhdlx = hhdlx + CInt(hraw(368)) + 5
                        ' Adds 10 more weight when this player's name equals any of entries
                        ' 430-433 in the same array. All six linemen are checked against the same
                        ' four entries.
                        If hraw(364) = hraw(430) Or hraw(364) = hraw(431) Or hraw(364) = hraw(432) Or hraw(364) = hraw(433) Then hhdlx = hhdlx + 10
                        ' The bound is the total minus one, so this slot owns every roll from the
                        ' previous bound + 1 up to here. Continuing the example, hhdl(0) = 55, so
                        ' rolls 1-55 pick this player.
                        hhdl(0) = hhdlx - 1
                    Else : hhdl(0) = 0
                    End If
                    'second d linemen
                    If hDL2injured = False Then
                        ' Keeps adding to the same total. Example: after 56, a rating of 40 with
                        ' the bonus gives 56 + 45 + 10 = 111, so hhdl(1) = 110 and this player
                        ' owns rolls 56-110.
                        hhdlx = hhdlx + CInt(hraw(375)) + 5
                        If hraw(371) = hraw(430) Or hraw(371) = hraw(431) Or hraw(371) = hraw(432) Or hraw(371) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(1) = hhdlx - 1
                    Else : hhdl(1) = 0
                    End If
                    'third dlmen
                    If hDL3injured = False Then
                        ' Same pattern for the third lineman. Because the total only grows, each
                        ' live slot's bound is higher than every earlier live slot's bound.
                        hhdlx = hhdlx + CInt(hraw(382)) + 5
                        If hraw(378) = hraw(430) Or hraw(378) = hraw(431) Or hraw(378) = hraw(432) Or hraw(378) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(2) = hhdlx - 1
                    Else : hhdl(2) = 0
                    End If
                    'fourth dlmen
                    If hDL4injured = False Then
                        ' Fourth lineman, weighted the same way from the entry four past his name.
                        hhdlx = hhdlx + CInt(hraw(389)) + 5
                        If hraw(385) = hraw(430) Or hraw(385) = hraw(431) Or hraw(385) = hraw(432) Or hraw(385) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(3) = hhdlx - 1
                    Else : hhdl(3) = 0
                    End If
                    'fifth dlmen
                    If hDL5injured = False Then
                        ' Fifth lineman. If he is injured, the total skips him and the next live
                        ' player starts right after the last live bound.
                        hhdlx = hhdlx + CInt(hraw(396)) + 5
                        If hraw(392) = hraw(430) Or hraw(392) = hraw(431) Or hraw(392) = hraw(432) Or hraw(392) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(4) = hhdlx - 1
                    Else : hhdl(4) = 0
                    End If
                    'sixth dlmen
                    If hDL6injured = False Then
                        ' Sixth lineman closes the linemen's share. Slots 6-11 below add the
                        ' linebackers on top of this total.
                        hhdlx = hhdlx + CInt(hraw(403)) + 5
                        If hraw(399) = hraw(430) Or hraw(399) = hraw(431) Or hraw(399) = hraw(432) Or hraw(399) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(5) = hhdlx - 1
                    Else : hhdl(5) = 0
                    End If

                    '...........now linebackers
                    If hLB1injured = False Then
                        ' Linebackers compare their names against entries 427-429 and 433. Entry
                        ' 433 is the one entry shared with the linemen's bonus list.
                        hhdlx = hhdlx + CInt(hraw(326)) + 5
                        If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(6) = hhdlx - 1
                    Else : hhdl(6) = 0
                    End If
                    ' Second linebacker slot. Rating comes from index 333, four past the name at
                    ' 329, as for every other slot.
                    If hLB2injured = False Then
                        hhdlx = hhdlx + CInt(hraw(333)) + 5
                        If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(7) = hhdlx - 1
                    Else : hhdl(7) = 0
                    End If
                    ' Third linebacker, same weight rule.
                    If hLB3injured = False Then
                        hhdlx = hhdlx + CInt(hraw(340)) + 5
                        If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(8) = hhdlx - 1
                    Else : hhdl(8) = 0
                    End If
                    ' Fourth linebacker.
                    If hLB4injured = False Then
                        hhdlx = hhdlx + CInt(hraw(347)) + 5
                        If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(9) = hhdlx - 1
                    Else : hhdl(9) = 0
                    End If
                    ' Fifth linebacker.
                    If hLB5injured = False Then
                        hhdlx = hhdlx + CInt(hraw(354)) + 5
                        If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(10) = hhdlx - 1
                    Else : hhdl(10) = 0
                    End If
                    ' Last slot. Its bound, if live, is hhdlx - 1 and therefore the largest value
                    ' the roll below can return.
                    If hLB6injured = False Then
                        hhdlx = hhdlx + CInt(hraw(361)) + 5
                        If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(11) = hhdlx - 1
                    Else : hhdl(11) = 0
                    End If

                    ' The upper argument of Dice.Next is exclusive, so the roll runs from 1 to
                    ' hhdlx - 1. Example with only the two linemen above live: hhdlx = 111 and the
                    ' roll is 1-110. A roll of 60 skips slot 0 (bound 55) and stops at slot 1
                    ' (bound 110).
                    hhdlt = Dice.Next(1, hhdlx)

                    ' Cleared first so the While condition is met on entry. The loop ends only
                    ' once a non-empty name has been copied in.
                    fumblereturner = ""
                    While fumblereturner = ""
                        ' The first slot whose bound is at least the roll wins. Bounds rise
                        ' through the live slots, so this is a cumulative-weight draw. Injured
                        ' slots hold 0 and are always passed over.
                        If hhdlt <= hhdl(hhdlc) Then
                            ' Maps the winning slot back to the name whose weight was added at
                            ' that position. The name indexes here have to match the blocks above
                            ' one for one.
                            Select Case hhdlc
                                Case 0
                                    fumblereturner = hraw(364) '"Left Defensive End"
                                Case 1
                                    fumblereturner = hraw(371) '"Right Defensive End"
                                Case 2
                                    fumblereturner = hraw(378) '"Left Defensive Tackle"
                                Case 3
                                    fumblereturner = hraw(385) '"Right Defensive Tackle"
                                Case 4
                                    fumblereturner = hraw(392) '"Nose Guard"
                                Case 5
                                    fumblereturner = hraw(399) '"Defensive Tackle Buster"
                                Case 6
                                    fumblereturner = hraw(322) '"left linebacker"
                                Case 7
                                    fumblereturner = hraw(329) '"right linebacker"
                                Case 8
                                    fumblereturner = hraw(336) '"middle linebacker"
                                Case 9
                                    fumblereturner = hraw(343) '"Left biting linebacker/nickle"
                                Case 10
                                    fumblereturner = hraw(350) '"nickel back"
                                Case 11
                                    fumblereturner = hraw(357) '"extra linebacker/dime"
                            End Select
                        Else
                            ' No match at this slot, so move to the next one.
                            hhdlc = hhdlc + 1
                            ' After the twelfth slot, the cursor returns to 0 and a fresh roll is
                            ' drawn before the search continues.
                            If hhdlc = 12 Then hhdlc = 0 : hhdlt = Dice.Next(1, hhdlx)
                        End If
                    End While

                ' For plays of 6 to 15 yards, the six backs take slots 0-5 in place of the
                ' linemen, and the linebackers keep slots 6-11 unchanged.
                Case 6 To 15 ' this is lineofscrimmage + 1 a-15
                    ' Fresh locals for this Case. The arrays and totals are not shared with the
                    ' other branches.
                    Dim hhdl(11) As Integer
                    Dim hhdlx As Integer = 1
                    Dim hhdlt As Integer = 0
                    Dim hhdlc As Integer = 0


                    '........defensive backs linemen
                    If hDB1injured = False Then
                        ' Back weight uses the rating four past the name (272 for the name at 268)
                        ' plus 5, the same rule as the linemen.
                        hhdlx = hhdlx + CInt(hraw(272)) + 5
                        ' Backs earn the 10-point bonus by matching entries 423-426, a different
                        ' set from the linemen and linebackers.
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(0) = hhdlx - 1
                    Else : hhdl(0) = 0
                    End If
                    'second d backs
                    If hDB2injured = False Then
                        ' Second back, weighted on index 281.
                        hhdlx = hhdlx + CInt(hraw(281)) + 5
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(1) = hhdlx - 1
                    Else : hhdl(1) = 0
                    End If
                    'third dbs
                    If hDB3injured = False Then
                        ' Third back.
                        hhdlx = hhdlx + CInt(hraw(290)) + 5
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(2) = hhdlx - 1
                    Else : hhdl(2) = 0
                    End If
                    'fourth dbs
                    If hDB4injured = False Then
                        ' Fourth back.
                        hhdlx = hhdlx + CInt(hraw(299)) + 5
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(3) = hhdlx - 1
                    Else : hhdl(3) = 0
                    End If
                    'fifth dbs
                    If hDB5injured = False Then
                        ' Fifth back.
                        hhdlx = hhdlx + CInt(hraw(308)) + 5
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(4) = hhdlx - 1
                    Else : hhdl(4) = 0
                    End If
                    'sixth dbs
                    If hDB6injured = False Then
                        ' Sixth back. It ends the first half of the cumulative total, and the
                        ' linebackers build on it.
                        hhdlx = hhdlx + CInt(hraw(317)) + 5
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(5) = hhdlx - 1
                    Else : hhdl(5) = 0
                    End If


                    '...........now linebackers
                    If hLB1injured = False Then
                        ' The linebacker weighting repeats the first pool exactly, so a
                        ' linebacker's weight does not depend on which pool he is in.
                        hhdlx = hhdlx + CInt(hraw(326)) + 5
                        If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(6) = hhdlx - 1
                    Else : hhdl(6) = 0
                    End If
                    ' Second linebacker.
                    If hLB2injured = False Then
                        hhdlx = hhdlx + CInt(hraw(333)) + 5
                        If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(7) = hhdlx - 1
                    Else : hhdl(7) = 0
                    End If
                    ' Third linebacker.
                    If hLB3injured = False Then
                        hhdlx = hhdlx + CInt(hraw(340)) + 5
                        If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(8) = hhdlx - 1
                    Else : hhdl(8) = 0
                    End If
                    ' Fourth linebacker.
                    If hLB4injured = False Then
                        hhdlx = hhdlx + CInt(hraw(347)) + 5
                        If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(9) = hhdlx - 1
                    Else : hhdl(9) = 0
                    End If
                    ' Fifth linebacker.
                    If hLB5injured = False Then
                        hhdlx = hhdlx + CInt(hraw(354)) + 5
                        If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(10) = hhdlx - 1
                    Else : hhdl(10) = 0
                    End If
                    ' Sixth linebacker. A live player here sets the top bound of the pool.
                    If hLB6injured = False Then
                        hhdlx = hhdlx + CInt(hraw(361)) + 5
                        If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then hhdlx = hhdlx + 10
                        hhdl(11) = hhdlx - 1
                    Else : hhdl(11) = 0
                    End If

                    ' Roll from 1 to hhdlx - 1 over the backs and linebackers combined.
                    hhdlt = Dice.Next(1, hhdlx)

                    ' Cleared so the search loop runs at least once.
                    fumblereturner = ""
                    While fumblereturner = ""
                        ' Same first-bound-at-or-above-the-roll search as the first pool.
                        If hhdlt <= hhdl(hhdlc) Then
                            ' Slots 0-5 now name the backs at 268-313 in steps of 9, and slots
                            ' 6-11 the linebackers at 322-357 in steps of 7.
                            Select Case hhdlc
                                Case 0
                                    fumblereturner = hraw(268) '"left backs"
                                Case 1
                                    fumblereturner = hraw(277) '"right backs"
                                Case 2
                                    fumblereturner = hraw(286) '"left safety"
                                Case 3
                                    fumblereturner = hraw(295) '"right safety"
                                Case 4
                                    fumblereturner = hraw(304) '"free safety"
                                Case 5
                                    fumblereturner = hraw(313) '"cornerback"

                                Case 6
                                    fumblereturner = hraw(322) '"left linebacker"
                                Case 7
                                    fumblereturner = hraw(329) '"right linebacker"
                                Case 8
                                    fumblereturner = hraw(336) '"middle linebacker"
                                Case 9
                                    fumblereturner = hraw(343) '"Left biting linebacker/nickle"
                                Case 10
                                    fumblereturner = hraw(350) '"nickel back"
                                Case 11
                                    fumblereturner = hraw(357) '"extra linebacker/dime"
                            End Select
                        Else
                            ' Advance past a slot whose bound is below the roll or is 0.
                            hhdlc = hhdlc + 1
                            ' Wrap after slot 11 and reroll, as in the first pool.
                            If hhdlc = 12 Then hhdlc = 0 : hhdlt = Dice.Next(1, hhdlx)
                        End If
                    End While
                ' Longer plays and anything below -30 reach this branch, where only the six backs
                ' can recover.
                Case Else
                    ' Only six slots here (upper bound 5), so the wrap test below uses 6, not 12.
                    Dim hhdl(5) As Integer
                    ' Running total starts at 1 again for this smaller pool.
                    Dim hhdlx As Integer = 1
                    Dim hhdlt As Integer = 0
                    Dim hhdlc As Integer = 0


                    '........defensive backs linemen
                    If hDB1injured = False Then
                        ' Same back weighting as the 6 To 15 pool: rating plus 5, plus 10 on a
                        ' match with entries 423-426.
                        hhdlx = hhdlx + CInt(hraw(272)) + 5
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(0) = hhdlx - 1
                    Else : hhdl(0) = 0
                    End If
                    'second d backs
                    If hDB2injured = False Then
                        ' Second back.
                        hhdlx = hhdlx + CInt(hraw(281)) + 5
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(1) = hhdlx - 1
                    Else : hhdl(1) = 0
                    End If
                    'third dbs
                    If hDB3injured = False Then
                        ' Third back.
                        hhdlx = hhdlx + CInt(hraw(290)) + 5
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(2) = hhdlx - 1
                    Else : hhdl(2) = 0
                    End If
                    'fourth dbs
                    If hDB4injured = False Then
                        ' Fourth back.
                        hhdlx = hhdlx + CInt(hraw(299)) + 5
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(3) = hhdlx - 1
                    Else : hhdl(3) = 0
                    End If
                    'fifth dbs
                    If hDB5injured = False Then
                        ' Fifth back.
                        hhdlx = hhdlx + CInt(hraw(308)) + 5
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(4) = hhdlx - 1
                    Else : hhdl(4) = 0
                    End If
                    'sixth dbs
                    If hDB6injured = False Then
                        ' Last back. His bound, if he is live, is the highest roll possible in
                        ' this pool.
                        hhdlx = hhdlx + CInt(hraw(317)) + 5
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then hhdlx = hhdlx + 10
                        hhdl(5) = hhdlx - 1
                    Else : hhdl(5) = 0
                    End If



                    ' Example: six live backs each rated 20 with no bonus add 25 each, so hhdlx =
                    ' 151 and the roll is 1-150. Each back owns a band of 25 values.
                    hhdlt = Dice.Next(1, hhdlx)

                    ' Cleared so the loop is entered.
                    fumblereturner = ""
                    While fumblereturner = ""
                        ' Cumulative search over six slots only.
                        If hhdlt <= hhdl(hhdlc) Then
                            Select Case hhdlc
                                Case 0
                                    fumblereturner = hraw(268) '"left backs"
                                Case 1
                                    fumblereturner = hraw(277) '"right backs"
                                Case 2
                                    fumblereturner = hraw(286) '"left safety"
                                Case 3
                                    fumblereturner = hraw(295) '"right safety"
                                Case 4
                                    fumblereturner = hraw(304) '"free safety"
                                Case 5
                                    fumblereturner = hraw(313) '"cornerback"

                            End Select
                        Else
                            ' Move on to the next back.
                            hhdlc = hhdlc + 1
                            ' Wrap at 6 and reroll, because this array ends at slot 5.
                            If hhdlc = 6 Then hhdlc = 0 : hhdlt = Dice.Next(1, hhdlx)
                        End If
                    End While
            End Select
        ElseIf vposssb.Visible = False Then
            ' The visitor's copy. It uses vraw and the v injury flags with the same indexes,
            ' ranges and bonus entries as the home block.
            Select Case personextraction
                ' Same inclusive split by play yardage as the home side.
                Case -30 To 5 'this is line of scrimmage is read all the way to a positive number into their own end zone
                    ' Twelve cumulative bounds; an injured slot is 0.
                    Dim vhdl(11) As Integer
                    ' Running total starting at 1, as on the home side.
                    Dim vhdlx As Integer = 1
                    Dim vhdlt As Integer = 0
                    Dim vhdlc As Integer = 0


                    '........defensive linemen
                    If vDL1injured = False Then
                        ' Lineman weight: rating four past the name, plus 5.
                        vhdlx = vhdlx + CInt(vraw(368)) + 5
                        ' Plus 10 when the name matches any of vraw 430-433.
                        If vraw(364) = vraw(430) Or vraw(364) = vraw(431) Or vraw(364) = vraw(432) Or vraw(364) = vraw(433) Then vhdlx = vhdlx + 10
                        ' Bound is the total minus one.
                        vhdl(0) = vhdlx - 1
                    Else : vhdl(0) = 0
                    End If
                    'second d linemen
                    If vDL2injured = False Then
                        ' Second lineman adds to the same total.
                        vhdlx = vhdlx + CInt(vraw(375)) + 5
                        If vraw(371) = vraw(430) Or vraw(371) = vraw(431) Or vraw(371) = vraw(432) Or vraw(371) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(1) = vhdlx - 1
                    Else : vhdl(1) = 0
                    End If
                    'third dlmen
                    If vDL3injured = False Then
                        ' Third lineman.
                        vhdlx = vhdlx + CInt(vraw(382)) + 5
                        If vraw(378) = vraw(430) Or vraw(378) = vraw(431) Or vraw(378) = vraw(432) Or vraw(378) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(2) = vhdlx - 1
                    Else : vhdl(2) = 0
                    End If
                    'fourth dlmen
                    If vDL4injured = False Then
                        ' Fourth lineman.
                        vhdlx = vhdlx + CInt(vraw(389)) + 5
                        If vraw(385) = vraw(430) Or vraw(385) = vraw(431) Or vraw(385) = vraw(432) Or vraw(385) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(3) = vhdlx - 1
                    Else : vhdl(3) = 0
                    End If
                    'fifth dlmen
                    If vDL5injured = False Then
                        ' Fifth lineman.
                        vhdlx = vhdlx + CInt(vraw(396)) + 5
                        If vraw(392) = vraw(430) Or vraw(392) = vraw(431) Or vraw(392) = vraw(432) Or vraw(392) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(4) = vhdlx - 1
                    Else : vhdl(4) = 0
                    End If
                    'sixth dlmen
                    If vDL6injured = False Then
                        ' Sixth lineman.
                        vhdlx = vhdlx + CInt(vraw(403)) + 5
                        If vraw(399) = vraw(430) Or vraw(399) = vraw(431) Or vraw(399) = vraw(432) Or vraw(399) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(5) = vhdlx - 1
                    Else : vhdl(5) = 0
                    End If

                    '...........now linebackers
                    If vLB1injured = False Then
                        ' Linebackers check bonus entries 427-429 and 433.
                        vhdlx = vhdlx + CInt(vraw(326)) + 5
                        If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(6) = vhdlx - 1
                    Else : vhdl(6) = 0
                    End If
                    ' Second linebacker.
                    If vLB2injured = False Then
                        vhdlx = vhdlx + CInt(vraw(333)) + 5
                        If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(7) = vhdlx - 1
                    Else : vhdl(7) = 0
                    End If
                    ' Third linebacker.
                    If vLB3injured = False Then
                        vhdlx = vhdlx + CInt(vraw(340)) + 5
                        If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(8) = vhdlx - 1
                    Else : vhdl(8) = 0
                    End If
                    ' Fourth linebacker.
                    If vLB4injured = False Then
                        vhdlx = vhdlx + CInt(vraw(347)) + 5
                        If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(9) = vhdlx - 1
                    Else : vhdl(9) = 0
                    End If
                    ' Fifth linebacker.
                    If vLB5injured = False Then
                        vhdlx = vhdlx + CInt(vraw(354)) + 5
                        If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(10) = vhdlx - 1
                    Else : vhdl(10) = 0
                    End If
                    ' Sixth linebacker.
                    If vLB6injured = False Then
                        vhdlx = vhdlx + CInt(vraw(361)) + 5
                        If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(11) = vhdlx - 1
                    Else : vhdl(11) = 0
                    End If

                    ' The roll runs from 1 to vhdlx - 1 because the upper bound of Dice.Next is
                    ' exclusive.
                    vhdlt = Dice.Next(1, vhdlx)

                    ' Cleared so the loop starts.
                    fumblereturner = ""
                    While fumblereturner = ""
                        ' The first slot whose bound reaches the roll is chosen. Zeroed slots are
                        ' skipped.
                        If vhdlt <= vhdl(vhdlc) Then
                            ' Slot order has to match the weight blocks above.
                            Select Case vhdlc
                                Case 0
                                    fumblereturner = vraw(364) '"Left Defensive End"
                                Case 1
                                    fumblereturner = vraw(371) '"Right Defensive End"
                                Case 2
                                    fumblereturner = vraw(378) '"Left Defensive Tackle"
                                Case 3
                                    fumblereturner = vraw(385) '"Right Defensive Tackle"
                                Case 4
                                    fumblereturner = vraw(392) '"Nose Guard"
                                Case 5
                                    fumblereturner = vraw(399) '"Defensive Tackle Buster"
                                Case 6
                                    fumblereturner = vraw(322) '"left linebacker"
                                Case 7
                                    fumblereturner = vraw(329) '"right linebacker"
                                Case 8
                                    fumblereturner = vraw(336) '"middle linebacker"
                                Case 9
                                    fumblereturner = vraw(343) '"Left biting linebacker/nickle"
                                Case 10
                                    fumblereturner = vraw(350) '"nickel back"
                                Case 11
                                    fumblereturner = vraw(357) '"extra linebacker/dime"
                            End Select
                        Else
                            ' Try the next slot.
                            vhdlc = vhdlc + 1
                            ' Wrap after slot 11 with a fresh roll.
                            If vhdlc = 12 Then vhdlc = 0 : vhdlt = Dice.Next(1, vhdlx)
                        End If
                    End While

                ' Backs in slots 0-5, linebackers in 6-11, as on the home side.
                Case 6 To 15 ' this is lineofscrimmage + 1 a-15
                    ' Fresh locals for this Case.
                    Dim vhdl(11) As Integer
                    Dim vhdlx As Integer = 1
                    Dim vhdlt As Integer = 0
                    Dim vhdlc As Integer = 0


                    '........defensive backs linemen
                    If vDB1injured = False Then
                        ' Back weight from vraw 272 plus 5.
                        vhdlx = vhdlx + CInt(vraw(272)) + 5
                        ' Back bonus list is vraw 423-426.
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(0) = vhdlx - 1
                    Else : vhdl(0) = 0
                    End If
                    'second d backs
                    If vDB2injured = False Then
                        ' Second back.
                        vhdlx = vhdlx + CInt(vraw(281)) + 5
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(1) = vhdlx - 1
                    Else : vhdl(1) = 0
                    End If
                    'third dbs
                    If vDB3injured = False Then
                        ' Third back.
                        vhdlx = vhdlx + CInt(vraw(290)) + 5
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(2) = vhdlx - 1
                    Else : vhdl(2) = 0
                    End If
                    'fourth dbs
                    If vDB4injured = False Then
                        ' Fourth back.
                        vhdlx = vhdlx + CInt(vraw(299)) + 5
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(3) = vhdlx - 1
                    Else : vhdl(3) = 0
                    End If
                    'fifth dbs
                    If vDB5injured = False Then
                        ' Fifth back.
                        vhdlx = vhdlx + CInt(vraw(308)) + 5
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(4) = vhdlx - 1
                    Else : vhdl(4) = 0
                    End If
                    'sixth dbs
                    If vDB6injured = False Then
                        ' Sixth back.
                        vhdlx = vhdlx + CInt(vraw(317)) + 5
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(5) = vhdlx - 1
                    Else : vhdl(5) = 0
                    End If


                    '...........now linebackers
                    If vLB1injured = False Then
                        ' Linebackers follow, weighted as in every other pool.
                        vhdlx = vhdlx + CInt(vraw(326)) + 5
                        If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(6) = vhdlx - 1
                    Else : vhdl(6) = 0
                    End If
                    ' Second linebacker.
                    If vLB2injured = False Then
                        vhdlx = vhdlx + CInt(vraw(333)) + 5
                        If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(7) = vhdlx - 1
                    Else : vhdl(7) = 0
                    End If
                    ' Third linebacker.
                    If vLB3injured = False Then
                        vhdlx = vhdlx + CInt(vraw(340)) + 5
                        If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(8) = vhdlx - 1
                    Else : vhdl(8) = 0
                    End If
                    ' Fourth linebacker.
                    If vLB4injured = False Then
                        vhdlx = vhdlx + CInt(vraw(347)) + 5
                        If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(9) = vhdlx - 1
                    Else : vhdl(9) = 0
                    End If
                    ' Fifth linebacker.
                    If vLB5injured = False Then
                        vhdlx = vhdlx + CInt(vraw(354)) + 5
                        If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(10) = vhdlx - 1
                    Else : vhdl(10) = 0
                    End If
                    ' Sixth linebacker.
                    If vLB6injured = False Then
                        vhdlx = vhdlx + CInt(vraw(361)) + 5
                        If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then vhdlx = vhdlx + 10
                        vhdl(11) = vhdlx - 1
                    Else : vhdl(11) = 0
                    End If

                    ' Roll over the combined backs and linebackers.
                    vhdlt = Dice.Next(1, vhdlx)

                    ' Cleared so the loop runs.
                    fumblereturner = ""
                    While fumblereturner = ""
                        ' Cumulative search, as in the home branch.
                        If vhdlt <= vhdl(vhdlc) Then
                            Select Case vhdlc
                                Case 0
                                    fumblereturner = vraw(268) '"left backs"
                                Case 1
                                    fumblereturner = vraw(277) '"right backs"
                                Case 2
                                    fumblereturner = vraw(286) '"left safety"
                                Case 3
                                    fumblereturner = vraw(295) '"right safety"
                                Case 4
                                    fumblereturner = vraw(304) '"free safety"
                                Case 5
                                    fumblereturner = vraw(313) '"cornerback"

                                Case 6
                                    fumblereturner = vraw(322) '"left linebacker"
                                Case 7
                                    fumblereturner = vraw(329) '"right linebacker"
                                Case 8
                                    fumblereturner = vraw(336) '"middle linebacker"
                                Case 9
                                    fumblereturner = vraw(343) '"Left biting linebacker/nickle"
                                Case 10
                                    fumblereturner = vraw(350) '"nickel back"
                                Case 11
                                    fumblereturner = vraw(357) '"extra linebacker/dime"
                            End Select
                        Else
                            ' Advance to the next slot.
                            vhdlc = vhdlc + 1
                            ' Wrap after slot 11 and reroll.
                            If vhdlc = 12 Then vhdlc = 0 : vhdlt = Dice.Next(1, vhdlx)
                        End If
                    End While
                ' Backs only, for plays outside -30 to 15.
                Case Else
                    ' Six slots, so the wrap below is at 6.
                    Dim vhdl(5) As Integer
                    ' Total starts at 1.
                    Dim vhdlx As Integer = 1
                    Dim vhdlt As Integer = 0
                    Dim vhdlc As Integer = 0


                    '........defensive backs linemen
                    If vDB1injured = False Then
                        ' Back weight, the same as the other pools.
                        vhdlx = vhdlx + CInt(vraw(272)) + 5
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(0) = vhdlx - 1
                    Else : vhdl(0) = 0
                    End If
                    'second d backs
                    If vDB2injured = False Then
                        ' Second back.
                        vhdlx = vhdlx + CInt(vraw(281)) + 5
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(1) = vhdlx - 1
                    Else : vhdl(1) = 0
                    End If
                    'third dbs
                    If vDB3injured = False Then
                        ' Third back.
                        vhdlx = vhdlx + CInt(vraw(290)) + 5
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(2) = vhdlx - 1
                    Else : vhdl(2) = 0
                    End If
                    'fourth dbs
                    If vDB4injured = False Then
                        ' Fourth back.
                        vhdlx = vhdlx + CInt(vraw(299)) + 5
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(3) = vhdlx - 1
                    Else : vhdl(3) = 0
                    End If
                    'fifth dbs
                    If vDB5injured = False Then
                        ' Fifth back.
                        vhdlx = vhdlx + CInt(vraw(308)) + 5
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(4) = vhdlx - 1
                    Else : vhdl(4) = 0
                    End If
                    'sixth dbs
                    If vDB6injured = False Then
                        ' Sixth back.
                        vhdlx = vhdlx + CInt(vraw(317)) + 5
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then vhdlx = vhdlx + 10
                        vhdl(5) = vhdlx - 1
                    Else : vhdl(5) = 0
                    End If

                    ' Roll from 1 to vhdlx - 1.
                    vhdlt = Dice.Next(1, vhdlx)

                    ' Cleared so the loop runs.
                    fumblereturner = ""
                    While fumblereturner = ""
                        ' First slot with a bound at or above the roll wins.
                        If vhdlt <= vhdl(vhdlc) Then
                            Select Case vhdlc
                                Case 0
                                    fumblereturner = vraw(268) '"left backs"
                                Case 1
                                    fumblereturner = vraw(277) '"right backs"
                                Case 2
                                    fumblereturner = vraw(286) '"left safety"
                                Case 3
                                    fumblereturner = vraw(295) '"right safety"
                                Case 4
                                    fumblereturner = vraw(304) '"free safety"
                                Case 5
                                    fumblereturner = vraw(313) '"cornerback"
                            End Select
                        Else
                            ' Next slot.
                            vhdlc = vhdlc + 1
                            ' Wrap at 6 and reroll.
                            If vhdlc = 6 Then vhdlc = 0 : vhdlt = Dice.Next(1, vhdlx)
                        End If
                    End While
            End Select
        End If

        '........now, find yard return interval......better last of vision

        Dim fumblereturnyards As Integer = 0
        ' Second pass: find the chosen name again among the recovering side's eighteen names. This
        ' gives the entry three past the name as return yards and sets the group code. Cases are
        ' tested in order, so if two players share a name, the earlier slot's data is used.
        If vposssb.Visible = True Then
            Select Case fumblereturner
                ' Backs set the group code to 0. The string entry is converted on assignment to
                ' Integer.
                Case hraw(268) : fumblereturnyards = hraw(271) : fumbledumby = 0
                Case hraw(277) : fumblereturnyards = hraw(280) : fumbledumby = 0
                Case hraw(286) : fumblereturnyards = hraw(289) : fumbledumby = 0
                Case hraw(295) : fumblereturnyards = hraw(298) : fumbledumby = 0
                Case hraw(304) : fumblereturnyards = hraw(307) : fumbledumby = 0
                Case hraw(313) : fumblereturnyards = hraw(316) : fumbledumby = 0
                ' Linebacker slots set the group code to 1.
                Case hraw(322) : fumblereturnyards = hraw(325) : fumbledumby = 1
                Case hraw(329) : fumblereturnyards = hraw(332) : fumbledumby = 1
                Case hraw(336) : fumblereturnyards = hraw(339) : fumbledumby = 1
                Case hraw(343) : fumblereturnyards = hraw(346) : fumbledumby = 1
                Case hraw(350) : fumblereturnyards = hraw(353) : fumbledumby = 1
                Case hraw(357) : fumblereturnyards = hraw(360) : fumbledumby = 1
                ' Linemen set the group code to 2, which later keeps their long returns short.
                Case hraw(364) : fumblereturnyards = hraw(367) : fumbledumby = 2
                Case hraw(371) : fumblereturnyards = hraw(374) : fumbledumby = 2
                Case hraw(378) : fumblereturnyards = hraw(381) : fumbledumby = 2
                Case hraw(385) : fumblereturnyards = hraw(388) : fumbledumby = 2
                Case hraw(392) : fumblereturnyards = hraw(395) : fumbledumby = 2
                Case hraw(399) : fumblereturnyards = hraw(402) : fumbledumby = 2
            End Select
        Else
            ' Visitor mirror, with the same index offsets and group codes.
            Select Case fumblereturner
                ' Backs: group 0.
                Case vraw(268) : fumblereturnyards = vraw(271) : fumbledumby = 0
                Case vraw(277) : fumblereturnyards = vraw(280) : fumbledumby = 0
                Case vraw(286) : fumblereturnyards = vraw(289) : fumbledumby = 0
                Case vraw(295) : fumblereturnyards = vraw(298) : fumbledumby = 0
                Case vraw(304) : fumblereturnyards = vraw(307) : fumbledumby = 0
                Case vraw(313) : fumblereturnyards = vraw(316) : fumbledumby = 0
                ' Linebacker slots: group 1.
                Case vraw(322) : fumblereturnyards = vraw(325) : fumbledumby = 1
                Case vraw(329) : fumblereturnyards = vraw(332) : fumbledumby = 1
                Case vraw(336) : fumblereturnyards = vraw(339) : fumbledumby = 1
                Case vraw(343) : fumblereturnyards = vraw(346) : fumbledumby = 1
                Case vraw(350) : fumblereturnyards = vraw(353) : fumbledumby = 1
                Case vraw(357) : fumblereturnyards = vraw(360) : fumbledumby = 1
                ' Linemen: group 2.
                Case vraw(364) : fumblereturnyards = vraw(367) : fumbledumby = 2
                Case vraw(371) : fumblereturnyards = vraw(374) : fumbledumby = 2
                Case vraw(378) : fumblereturnyards = vraw(381) : fumbledumby = 2
                Case vraw(385) : fumblereturnyards = vraw(388) : fumbledumby = 2
                Case vraw(392) : fumblereturnyards = vraw(395) : fumbledumby = 2
                Case vraw(399) : fumblereturnyards = vraw(402) : fumbledumby = 2
            End Select
        End If


        '.....if any time of defensive play (defenders, skill people or kicker

        If vposssb.Visible = False And CInt(vraw(514)) < CInt(hraw(514)) Or hposssb.Visible = False And CInt(vraw(514)) > CInt(hraw(514)) Then
            ' A gap of two or more in that direction forces a roll of 100, which falls in Case
            ' Else and gives the longest range.
            If vposssb.Visible = False And CInt(vraw(514)) < CInt(hraw(514)) - 1 Or hposssb.Visible = False And CInt(hraw(514)) < CInt(vraw(514)) - 1 Then
                fumbleReturnRoll = 100
            Else
                ' A gap of exactly one adds 10. Example: 85 becomes 95 and moves from the short
                ' range into 89 To 96.
                fumbleReturnRoll = fumbleReturnRoll + 10
            End If
        ElseIf vposssb.Visible = False And CInt(vraw(514)) > CInt(hraw(514)) Or hposssb.Visible = False And CInt(vraw(514)) < CInt(hraw(514)) Then
            ' A gap of two or more pins the roll at 80, which always gives the 1-10 range.
            If vposssb.Visible = False And CInt(vraw(514)) > CInt(hraw(514)) + 1 Or hposssb.Visible = False And CInt(hraw(514)) > CInt(vraw(514)) + 1 Then
                fumbleReturnRoll = 80
            Else
                ' A gap of exactly one keeps only a roll above 96 out of the short range, by
                ' setting it to 90 (the middle range). Every other roll becomes 80.
                If fumbleReturnRoll > 96 Then fumbleReturnRoll = 90 Else fumbleReturnRoll = 80
            End If
        End If
        'now, find the ending yard line
        Select Case fumbleReturnRoll
            ' Upper bounds of Dice.Next are exclusive, so this gives 1-10 yards whatever the
            ' returner's group.
            Case 76 To 88
                fumblereturndistance = Dice.Next(1, 11)
            ' Middle rolls give 11-20 yards for linemen and 11-30 for anyone else.
            Case 89 To 96
                If fumbledumby = 2 Then
                    fumblereturndistance = Dice.Next(11, 21)
                Else
                    fumblereturndistance = Dice.Next(11, 31)
                End If
            ' Catches every roll outside 76-96, both low ones and 97 and above, including the
            ' forced 100.
            Case Else
                If fumbledumby = 2 Then
                    ' Linemen get 11-25 yards.
                    fumblereturndistance = Dice.Next(11, 26)
                ElseIf fumbledumby = 1 Then
                    ' Linebacker slots get 31-60 yards.
                    fumblereturndistance = Dice.Next(31, 61)
                Else
                    ' Backs get 31-100, so only they can cover the whole field.
                    fumblereturndistance = Dice.Next(31, 101)
                End If
        End Select


        'With $, if end of return will be within own end zone, I need to make yardage just to the yardline of ball.
        If vposssb.Visible = True Then
            ' With vposssb still visible, the return moves toward lower yard lines, so the
            ' distance is capped at yardline. Example: yardline 8 and a roll of 25 gives 8 - 25 <
            ' 1, so the distance becomes 8 and the ball ends at 0.
            If yardline - fumblereturndistance < 1 Then
                fumblereturndistance = yardline
            End If
        ElseIf hposssb.Visible = True Then
            ' The other side returns toward higher yard lines. Example: yardline 92 and 20 gives
            ' 112 > 99, so the distance becomes 8 and the ball ends at 100.
            If yardline + fumblereturndistance > 99 Then
                fumblereturndistance = 100 - yardline
            End If
        End If

        'see what end of play is
        If fumblereturndistance < 15 Then
            ' Under 15 yards sets only the end flag. The tier flags are only ever set to True
            ' here; this routine never clears them.
            fumbleTierEnd = True
        ElseIf fumblereturndistance < 40 Then
            ' 15 to 39 yards adds the first tier.
            fumbleTier1 = True
            fumbleTierEnd = True
        Else
            ' 40 yards or more sets both tiers as well as the end flag.
            fumbleTier1 = True
            fumbleTier2 = True
            fumbleTierEnd = True
        End If


        '.....................now, add pbp
        If vposssb.Visible = True Then
            ' The team string comes from the recovering side's entry 465. The labels are swapped
            ' only after this, because the clipping above had to read the old possession.
            pbp.Text = fumblereturner & " picks up the ball for " & hraw(465) & "!"
            ' Hands possession to the home side by flipping both labels. Both are set explicitly,
            ' not toggled.
            vposssb.Visible = False
            hposssb.Visible = True
        Else
            ' Visitor recovered, so the text uses vraw 465.
            pbp.Text = fumblereturner & " picks up the ball for " & vraw(465) & "!"
            ' Possession moves to the visitor.
            hposssb.Visible = False
            vposssb.Visible = True
        End If

        'then sound reaction

        Soundreaction()
        ' The wait before Timer3 fires scales with speeed: 1990 gives 4975, and any other value
        ' uses three times, for example 1000 gives 3000. Timer3.Interval is in milliseconds.
        If speeed = 1990 Then
            Timer3.Interval = CInt(speeed * 2.5)
        Else
            Timer3.Interval = speeed * 3
        End If
        ' Started only after the text, the possession swap and the sound call, so whatever Timer3
        ' runs sees the new state.
        Timer3.Start()


    End Sub

End Class
