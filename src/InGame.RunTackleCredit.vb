' Picks which defender is credited with the tackle on a running play and records that credit in a
' stats grid. When vposssb is visible, awardRunTackle reads the h-prefixed raw array, injury flags
' and hDefense grid; otherwise it reads the v-prefixed ones. Runyards chooses the candidate group:
' DL and LB slots for 0 to 8; DB, LB and DL slots for 9 to 15; DB slots only for anything else.
' Each healthy candidate gets a range on a running total sized by its rating, and a roll from Dice
' picks one range. The winner's id goes into the shared sackerid field, which then raises that
' id's tackle count in the grid or opens a row for it. Runyards, the raw arrays and the injury
' flags must be set before the call, and the sub ends by setting tackleris, which may be left
' empty.
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no parameters; every input is a form field. A healthy candidate's weight is its rating
    ''' plus 5, plus another 10 when the bonus check passes, so a rating of 0 still gives 5 winning
    ''' rolls and an injured player gets none. The six weight-building branches below repeat the
    ''' same rule with different slot orders and arrays, so a change to the weighting has to be made
    ''' in all six for home and visiting to behave alike.
    ''' </summary>
    Public Sub awardRunTackle()
        ' The home and visiting halves mirror each other and differ only in prefix (hraw/vraw, h/v
        ' injury flags, hDefense/vDefense); the tackleris step after End If is shared by both.
        If vposssb.Visible = True Then

            ' Worked example: Runyards = 4 uses the 12-slot branch and Runyards = 12 the 18-slot
            ' branch, while 20 or a negative value falls to Case Else with only the 6 DB slots.
            Select Case Runyards
                Case 0 To 8
                    ' tackledice(i) holds the last winning roll of slot i on a running total; a
                    ' slot left at 0 can never win, because every roll is at least 1. Slot order
                    ' here is DL1..DL6 at 0..5, then LB1..LB6 at 6..11, and it must match the
                    ' Select Case that maps slots back to hraw id entries after the roll.
                    Dim tackledice(11) As Integer
                    ' Starts at 1, not 0, so after each healthy player is added, cumulativedice -
                    ' 1 is that player's last winning roll. If Dice is a System.Random, whose
                    ' upper bound is exclusive, Dice.Next(1, cumulativedice) then reaches exactly
                    ' the final slot's upper end.
                    Dim cumulativedice As Integer = 1
                    Dim counter1 As Integer = 0
                    Dim counter2 As Integer = 0

                    If hDL1injured = False Then
                        ' Adds this player's weight: the rating entry converted by CInt, plus 5.
                        ' Worked example: a rating of 3 moves the total from 1 to 9, so
                        ' tackledice(0) becomes 8 and rolls 1 to 8 (3 + 5 values) go to DL1. CInt
                        ' throws if the entry is not numeric text.
                        cumulativedice = cumulativedice + CInt(hraw(368)) + 5
                        ' Adds 10 more when this player's id entry equals any of entries 430 to
                        ' 433 of the same array. The test is one Or chain, so the bonus is added
                        ' once even if several of those entries hold the same id.
                        If hraw(364) = hraw(430) Or hraw(364) = hraw(431) Or hraw(364) = hraw(432) Or hraw(364) = hraw(433) Then cumulativedice = cumulativedice + 10
                        ' Recorded after the bonus, so the bonus widens this player's own range
                        ' and not the next player's.
                        tackledice(0) = cumulativedice - 1
                    Else
                        ' An injured DL1 adds no weight and leaves slot 0 at 0, so the next
                        ' healthy slot's range starts at 1 and the remaining ranges stay
                        ' contiguous.
                        tackledice(0) = 0
                    End If
                    ' DL2 continues the running total. Worked example: after DL1 ends at 8, DL2
                    ' with rating 4 and a bonus match gives 9 + 4 + 5 + 10 = 28, so DL2 wins rolls
                    ' 9 to 27.
                    If hDL2injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(375)) + 5
                        If hraw(371) = hraw(430) Or hraw(371) = hraw(431) Or hraw(371) = hraw(432) Or hraw(371) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(1) = cumulativedice - 1
                    Else
                        tackledice(1) = 0
                    End If
                    If hDL3injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(382)) + 5
                        If hraw(378) = hraw(430) Or hraw(378) = hraw(431) Or hraw(378) = hraw(432) Or hraw(378) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(2) = cumulativedice - 1
                    Else
                        tackledice(2) = 0
                    End If
                    If hDL4injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(389)) + 5
                        If hraw(385) = hraw(430) Or hraw(385) = hraw(431) Or hraw(385) = hraw(432) Or hraw(385) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(3) = cumulativedice - 1
                    Else
                        tackledice(3) = 0
                    End If
                    If hDL5injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(396)) + 5
                        If hraw(392) = hraw(430) Or hraw(392) = hraw(431) Or hraw(392) = hraw(432) Or hraw(392) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(4) = cumulativedice - 1
                    Else
                        tackledice(4) = 0
                    End If
                    If hDL6injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(403)) + 5
                        If hraw(399) = hraw(430) Or hraw(399) = hraw(431) Or hraw(399) = hraw(432) Or hraw(399) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(5) = cumulativedice - 1
                    Else
                        tackledice(5) = 0
                    End If
                    ' LB slots check a different bonus list: entries 427 to 429 plus 433. Entry
                    ' 433 also appears in the DL list, so an id matching it earns the bonus
                    ' whether it is in a DL slot or an LB slot.
                    If hLB1injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(326)) + 5
                        If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(6) = cumulativedice - 1
                    Else
                        tackledice(6) = 0
                    End If
                    If hLB2injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(333)) + 5
                        If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(7) = cumulativedice - 1
                    Else
                        tackledice(7) = 0
                    End If
                    If hLB3injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(340)) + 5
                        If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(8) = cumulativedice - 1
                    Else
                        tackledice(8) = 0
                    End If
                    If hLB4injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(347)) + 5
                        If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(9) = cumulativedice - 1
                    Else
                        tackledice(9) = 0
                    End If
                    If hLB5injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(354)) + 5
                        If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(10) = cumulativedice - 1
                    Else
                        tackledice(10) = 0
                    End If
                    If hLB6injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(361)) + 5
                        If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(11) = cumulativedice - 1
                    Else
                        tackledice(11) = 0
                    End If
                    ' Draws one roll over the whole table. Continuing the example, where DL1 holds
                    ' 1 to 8 and DL2 holds 9 to 27, a roll of 12 fails slot 0 and lands in slot 1.
                    Dim tacktotal As Integer = Dice.Next(1, cumulativedice)
                    ' Cleared first because the loop below runs until sackerid is non-empty; an id
                    ' left from an earlier call would end the loop at once and credit that player
                    ' again.
                    sackerid = ""
                    Do Until sackerid <> ""
                        ' Slots are tried in order, and the first one whose upper end is at least
                        ' the roll wins. This gives the right player because healthy slots' upper
                        ' ends only increase along the array, and injured slots sit at 0 and never
                        ' match.
                        If tacktotal <= tackledice(counter2) Then
                            ' Maps the winning slot back to that player's id entry in hraw. Each
                            ' id entry sits 4 below the rating entry used for its weight; for
                            ' example, id 364 pairs with rating 368.
                            Select Case counter2
                                Case 0
                                    sackerid = hraw(364)
                                Case 1
                                    sackerid = hraw(371)
                                Case 2
                                    sackerid = hraw(378)
                                Case 3
                                    sackerid = hraw(385)
                                Case 4
                                    sackerid = hraw(392)
                                Case 5
                                    sackerid = hraw(399)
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
                            End Select
                        Else
                            ' This slot's upper end is below the roll, so the scan moves on to the
                            ' next slot.
                            counter2 = counter2 + 1
                            ' Passing the last of the 12 slots without a match draws a fresh roll
                            ' and restarts the scan at slot 0, so the index never goes past the
                            ' array.
                            If counter2 = 12 Then
                                counter2 = 0
                                tacktotal = Dice.Next(1, cumulativedice)
                            End If
                        End If
                    Loop

                ' Mid-length runs open all 18 slots. LB and DL weights follow the same rule as in
                ' the 0 to 8 branch, but their slot numbers shift to 6..11 and 12..17, and they
                ' build on top of the DB total.
                Case 9 To 15
                    ' Slot order is DB1..DB6 at 0..5, LB1..LB6 at 6..11 and DL1..DL6 at 12..17,
                    ' matching the Select Case after the roll.
                    Dim tackledice(17) As Integer
                    Dim cumulativedice As Integer = 1
                    Dim counter1 As Integer = 0
                    Dim counter2 As Integer = 0

                    ' DB ratings are read at 272, 281, 290, 299, 308 and 317, 9 entries apart, and
                    ' each DB id entry sits 4 below its rating.
                    If hDB1injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(272)) + 5
                        ' The DB bonus list is entries 423 to 426. Worked example: DB1 with rating
                        ' 6 and a match gives 1 + 6 + 5 + 10 = 22, so tackledice(0) = 21 and rolls
                        ' 1 to 21 credit DB1.
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(0) = cumulativedice - 1
                    Else
                        tackledice(0) = 0
                    End If
                    If hDB2injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(281)) + 5
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(1) = cumulativedice - 1
                    Else
                        tackledice(1) = 0
                    End If
                    If hDB3injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(290)) + 5
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(2) = cumulativedice - 1
                    Else
                        tackledice(2) = 0
                    End If
                    If hDB4injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(299)) + 5
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(3) = cumulativedice - 1
                    Else
                        tackledice(3) = 0
                    End If
                    If hDB5injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(308)) + 5
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(4) = cumulativedice - 1
                    Else
                        tackledice(4) = 0
                    End If
                    If hDB6injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(317)) + 5
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(5) = cumulativedice - 1
                    Else
                        tackledice(5) = 0
                    End If
                    ' From here the LB blocks repeat the 0 to 8 branch's logic, but the running
                    ' total carries over from the six DB slots, so a healthy LB1's range starts
                    ' just above the last healthy DB's upper end.
                    If hLB1injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(326)) + 5
                        If hraw(322) = hraw(427) Or hraw(322) = hraw(428) Or hraw(322) = hraw(429) Or hraw(322) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(6) = cumulativedice - 1
                    Else
                        tackledice(6) = 0
                    End If
                    If hLB2injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(333)) + 5
                        If hraw(329) = hraw(427) Or hraw(329) = hraw(428) Or hraw(329) = hraw(429) Or hraw(329) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(7) = cumulativedice - 1
                    Else
                        tackledice(7) = 0
                    End If
                    If hLB3injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(340)) + 5
                        If hraw(336) = hraw(427) Or hraw(336) = hraw(428) Or hraw(336) = hraw(429) Or hraw(336) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(8) = cumulativedice - 1
                    Else
                        tackledice(8) = 0
                    End If
                    If hLB4injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(347)) + 5
                        If hraw(343) = hraw(427) Or hraw(343) = hraw(428) Or hraw(343) = hraw(429) Or hraw(343) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(9) = cumulativedice - 1
                    Else
                        tackledice(9) = 0
                    End If
                    If hLB5injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(354)) + 5
                        If hraw(350) = hraw(427) Or hraw(350) = hraw(428) Or hraw(350) = hraw(429) Or hraw(350) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(10) = cumulativedice - 1
                    Else
                        tackledice(10) = 0
                    End If
                    If hLB6injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(361)) + 5
                        If hraw(357) = hraw(427) Or hraw(357) = hraw(428) Or hraw(357) = hraw(429) Or hraw(357) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(11) = cumulativedice - 1
                    Else
                        tackledice(11) = 0
                    End If
                    ' DL slots come last in this branch, so their ranges sit at the top of the
                    ' roll span.
                    If hDL1injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(368)) + 5
                        If hraw(364) = hraw(430) Or hraw(364) = hraw(431) Or hraw(364) = hraw(432) Or hraw(364) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(12) = cumulativedice - 1
                    Else
                        tackledice(12) = 0
                    End If
                    If hDL2injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(375)) + 5
                        If hraw(371) = hraw(430) Or hraw(371) = hraw(431) Or hraw(371) = hraw(432) Or hraw(371) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(13) = cumulativedice - 1
                    Else
                        tackledice(13) = 0
                    End If
                    If hDL3injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(382)) + 5
                        If hraw(378) = hraw(430) Or hraw(378) = hraw(431) Or hraw(378) = hraw(432) Or hraw(378) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(14) = cumulativedice - 1
                    Else
                        tackledice(14) = 0
                    End If
                    If hDL4injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(389)) + 5
                        If hraw(385) = hraw(430) Or hraw(385) = hraw(431) Or hraw(385) = hraw(432) Or hraw(385) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(15) = cumulativedice - 1
                    Else
                        tackledice(15) = 0
                    End If
                    If hDL5injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(396)) + 5
                        If hraw(392) = hraw(430) Or hraw(392) = hraw(431) Or hraw(392) = hraw(432) Or hraw(392) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(16) = cumulativedice - 1
                    Else
                        tackledice(16) = 0
                    End If
                    If hDL6injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(403)) + 5
                        If hraw(399) = hraw(430) Or hraw(399) = hraw(431) Or hraw(399) = hraw(432) Or hraw(399) = hraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(17) = cumulativedice - 1
                    Else
                        tackledice(17) = 0
                    End If
                    ' A player's chance is its weight over the sum of all healthy weights. Worked
                    ' example: 18 healthy players, each with rating 0 and no bonus, give
                    ' cumulativedice = 1 + 18 × 5 = 91. If Dice is a System.Random, rolls then run
                    ' from 1 to 90 and each player has a 5-in-90 chance.
                    Dim tacktotal As Integer = Dice.Next(1, cumulativedice)
                    sackerid = ""
                    Do Until sackerid <> ""
                        ' Same first-match scan as in the short-run branch, over 18 slots.
                        If tacktotal <= tackledice(counter2) Then
                            ' Slots 0 to 5 map to DB id entries 268 to 313, 6 to 11 to LB ids and
                            ' 12 to 17 to DL ids. Reordering the weight blocks above without
                            ' changing this table would credit the wrong player.
                            Select Case counter2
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
                            counter2 = counter2 + 1
                            ' Wraps at 18, the size of this branch's table, and redraws the roll.
                            If counter2 = 18 Then
                                counter2 = 0
                                tacktotal = Dice.Next(1, cumulativedice)
                            End If
                        End If
                    Loop

                ' Runs longer than 15 yards, and any Runyards value outside 0 to 15, consider only
                ' the six DB slots.
                Case Else
                    ' Six slots, DB1..DB6 at 0..5, built exactly as the DB part of the 9 to 15
                    ' branch.
                    Dim tackledice(5) As Integer
                    Dim cumulativedice As Integer = 1
                    Dim counter1 As Integer = 0
                    Dim counter2 As Integer = 0
                    ' Worked example: only DB1 (rating 2) and DB3 (rating 5) are healthy, with no
                    ' bonus. DB1 ends at total 8 and holds rolls 1 to 7; slot 1 stays 0; DB3 ends
                    ' at total 18 and holds 8 to 17. A roll of 10 passes slots 0 and 1 and lands
                    ' in slot 2.
                    If hDB1injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(272)) + 5
                        If hraw(268) = hraw(423) Or hraw(268) = hraw(424) Or hraw(268) = hraw(425) Or hraw(268) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(0) = cumulativedice - 1
                    Else
                        tackledice(0) = 0
                    End If
                    If hDB2injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(281)) + 5
                        If hraw(277) = hraw(423) Or hraw(277) = hraw(424) Or hraw(277) = hraw(425) Or hraw(277) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(1) = cumulativedice - 1
                    Else
                        tackledice(1) = 0
                    End If
                    If hDB3injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(290)) + 5
                        If hraw(286) = hraw(423) Or hraw(286) = hraw(424) Or hraw(286) = hraw(425) Or hraw(286) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(2) = cumulativedice - 1
                    Else
                        tackledice(2) = 0
                    End If
                    If hDB4injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(299)) + 5
                        If hraw(295) = hraw(423) Or hraw(295) = hraw(424) Or hraw(295) = hraw(425) Or hraw(295) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(3) = cumulativedice - 1
                    Else
                        tackledice(3) = 0
                    End If
                    If hDB5injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(308)) + 5
                        If hraw(304) = hraw(423) Or hraw(304) = hraw(424) Or hraw(304) = hraw(425) Or hraw(304) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(4) = cumulativedice - 1
                    Else
                        tackledice(4) = 0
                    End If
                    If hDB6injured = False Then
                        cumulativedice = cumulativedice + CInt(hraw(317)) + 5
                        If hraw(313) = hraw(423) Or hraw(313) = hraw(424) Or hraw(313) = hraw(425) Or hraw(313) = hraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(5) = cumulativedice - 1
                    Else
                        tackledice(5) = 0
                    End If
                    ' Roll across the six DB ranges only.
                    Dim tacktotal As Integer = Dice.Next(1, cumulativedice)
                    sackerid = ""
                    Do Until sackerid <> ""
                        If tacktotal <= tackledice(counter2) Then
                            Select Case counter2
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
                            End Select
                        Else
                            counter2 = counter2 + 1
                            ' Wraps at 6 for this branch and redraws.
                            If counter2 = 6 Then
                                counter2 = 0
                                tacktotal = Dice.Next(1, cumulativedice)
                            End If
                        End If
                    Loop

            End Select
            ' Credits sackerid in hDefense. Column 0 holds the id and column 1 the tackle count; a
            ' new row gets 0 in columns 2 to 5.
            Dim CounterD As Integer
            CounterD = 0
            ' Scans row by row. The loop ends either after a row is handled, because the index is
            ' pushed to the last row so the increment below makes it equal RowCount, or after the
            ' last row has been checked.
            Do Until CounterD = hDefense.RowCount
                ' An existing row with this id gets one more tackle. If the grid has no matching
                ' row and no empty id cell, the loop runs out and nobody is credited.
                If hDefense.Item(0, CounterD).Value = sackerid Then
                    ' CInt converts whatever the cell holds before adding one, so a count of 3,
                    ' stored as text or as a number, becomes 4.
                    hDefense.Item(1, CounterD).Value = CInt(hDefense.Item(1, CounterD).Value) + 1
                    hDefense.Item(1, CounterD).Style.ForeColor = Color.White
                    ' Forces the exit: RowCount - 1 plus the increment at the bottom of the loop
                    ' equals RowCount.
                    CounterD = hDefense.RowCount - 1
                ElseIf hDefense.Item(0, CounterD).Value = "" Then
                    ' The first row with an empty id cell takes this id. Rows are checked in
                    ' order, so an id appears only once only if filled rows come before empty
                    ' ones. Under VB's string comparison, a cell holding Nothing also counts as
                    ' empty.
                    hDefense.Item(0, CounterD).Value = sackerid
                    hDefense.Item(1, CounterD).Style.ForeColor = Color.White
                    ' A new row starts at 1 tackle for this player.
                    hDefense.Item(1, CounterD).Value = 1
                    ' Columns 2 to 5 are set to 0 so a newly opened row holds a number in every
                    ' stat cell.
                    hDefense.Item(2, CounterD).Value = 0
                    hDefense.Item(3, CounterD).Value = 0
                    hDefense.Item(4, CounterD).Value = 0
                    hDefense.Item(5, CounterD).Value = 0
                    ' Ends the scan the same way as after an increment.
                    CounterD = hDefense.RowCount - 1
                End If
                CounterD = CounterD + 1
            Loop
            CounterD = 0
            ' Redraws the grid before sorting.
            hDefense.Refresh()
            ' Sorting descending on column 1 puts the highest tackle counts first, so a row's
            ' position can change on every call; the scan above finds players by id, not by
            ' position.
            hDefense.Sort(hDefense.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        Else 'set for visiting team, all else just starts with "v"
            ' Visiting side: the same three Runyards branches, slot orders, weights and bonus
            ' lists as the home side, read from vraw and the v injury flags.
            Select Case Runyards
                ' Short runs: 12 slots, DL then LB, as on the home side.
                Case 0 To 8
                    ' DL1..DL6 fill slots 0..5 and LB1..LB6 fill 6..11; the Select Case after the
                    ' roll relies on this order.
                    Dim tackledice(11) As Integer
                    Dim cumulativedice As Integer = 1
                    Dim counter1 As Integer = 0
                    Dim counter2 As Integer = 0

                    ' Worked example: a vraw DL1 rating of 7 with a bonus match gives 1 + 7 + 5 +
                    ' 10 = 23, so tackledice(0) = 22. If DL1 is injured instead, the total stays 1
                    ' and slot 0 stays 0.
                    If vDL1injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(368)) + 5
                        ' The DL bonus list is vraw entries 430 to 433, compared as whole values
                        ' against the player's id entry.
                        If vraw(364) = vraw(430) Or vraw(364) = vraw(431) Or vraw(364) = vraw(432) Or vraw(364) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(0) = cumulativedice - 1
                    Else
                        tackledice(0) = 0
                    End If
                    If vDL2injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(375)) + 5
                        If vraw(371) = vraw(430) Or vraw(371) = vraw(431) Or vraw(371) = vraw(432) Or vraw(371) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(1) = cumulativedice - 1
                    Else
                        tackledice(1) = 0
                    End If
                    If vDL3injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(382)) + 5
                        If vraw(378) = vraw(430) Or vraw(378) = vraw(431) Or vraw(378) = vraw(432) Or vraw(378) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(2) = cumulativedice - 1
                    Else
                        tackledice(2) = 0
                    End If
                    If vDL4injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(389)) + 5
                        If vraw(385) = vraw(430) Or vraw(385) = vraw(431) Or vraw(385) = vraw(432) Or vraw(385) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(3) = cumulativedice - 1
                    Else
                        tackledice(3) = 0
                    End If
                    If vDL5injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(396)) + 5
                        If vraw(392) = vraw(430) Or vraw(392) = vraw(431) Or vraw(392) = vraw(432) Or vraw(392) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(4) = cumulativedice - 1
                    Else
                        tackledice(4) = 0
                    End If
                    If vDL6injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(403)) + 5
                        If vraw(399) = vraw(430) Or vraw(399) = vraw(431) Or vraw(399) = vraw(432) Or vraw(399) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(5) = cumulativedice - 1
                    Else
                        tackledice(5) = 0
                    End If
                    ' LB weights start from wherever the DL total ended. The LB bonus list is vraw
                    ' 427 to 429 plus 433.
                    If vLB1injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(326)) + 5
                        If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(6) = cumulativedice - 1
                    Else
                        tackledice(6) = 0
                    End If
                    If vLB2injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(333)) + 5
                        If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(7) = cumulativedice - 1
                    Else
                        tackledice(7) = 0
                    End If
                    If vLB3injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(340)) + 5
                        If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(8) = cumulativedice - 1
                    Else
                        tackledice(8) = 0
                    End If
                    If vLB4injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(347)) + 5
                        If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(9) = cumulativedice - 1
                    Else
                        tackledice(9) = 0
                    End If
                    If vLB5injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(354)) + 5
                        If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(10) = cumulativedice - 1
                    Else
                        tackledice(10) = 0
                    End If
                    If vLB6injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(361)) + 5
                        If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(11) = cumulativedice - 1
                    Else
                        tackledice(11) = 0
                    End If
                    ' Worked example: twelve healthy players, each with rating 1 and no bonus,
                    ' give a total of 1 + 12 × 6 = 73. If Dice is a System.Random, rolls then run
                    ' 1 to 72 and each player holds 6 of them.
                    Dim tacktotal As Integer = Dice.Next(1, cumulativedice)
                    ' Cleared so the loop cannot end on the id left by the previous call.
                    sackerid = ""
                    ' Each pass checks one slot, and the loop stops as soon as a slot claims the
                    ' roll.
                    Do Until sackerid <> ""
                        If tacktotal <= tackledice(counter2) Then
                            Select Case counter2
                                Case 0
                                    ' Slot numbers map to vraw id entries in the same order the
                                    ' weights were built.
                                    sackerid = vraw(364)
                                Case 1
                                    sackerid = vraw(371)
                                Case 2
                                    sackerid = vraw(378)
                                Case 3
                                    sackerid = vraw(385)
                                Case 4
                                    sackerid = vraw(392)
                                Case 5
                                    sackerid = vraw(399)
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
                            End Select
                        Else
                            ' Moves to the next slot; after slot 11 the scan wraps to 0 with a
                            ' fresh roll.
                            counter2 = counter2 + 1
                            If counter2 = 12 Then
                                counter2 = 0
                                tacktotal = Dice.Next(1, cumulativedice)
                            End If
                        End If
                    Loop

                ' Mid-length runs on the visiting side: DB, LB, then DL slots, 18 in all.
                Case 9 To 15
                    Dim tackledice(17) As Integer
                    Dim cumulativedice As Integer = 1
                    Dim counter1 As Integer = 0
                    Dim counter2 As Integer = 0

                    ' DB ids sit at vraw 268, 277, 286, 295, 304 and 313, each 4 entries below the
                    ' rating used for its weight.
                    If vDB1injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(272)) + 5
                        ' The DB bonus list is vraw 423 to 426.
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(0) = cumulativedice - 1
                    Else
                        tackledice(0) = 0
                    End If
                    If vDB2injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(281)) + 5
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(1) = cumulativedice - 1
                    Else
                        tackledice(1) = 0
                    End If
                    If vDB3injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(290)) + 5
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(2) = cumulativedice - 1
                    Else
                        tackledice(2) = 0
                    End If
                    If vDB4injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(299)) + 5
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(3) = cumulativedice - 1
                    Else
                        tackledice(3) = 0
                    End If
                    If vDB5injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(308)) + 5
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(4) = cumulativedice - 1
                    Else
                        tackledice(4) = 0
                    End If
                    If vDB6injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(317)) + 5
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(5) = cumulativedice - 1
                    Else
                        tackledice(5) = 0
                    End If
                    ' LB slots 6 to 11 build on the running total left by the DB block.
                    If vLB1injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(326)) + 5
                        If vraw(322) = vraw(427) Or vraw(322) = vraw(428) Or vraw(322) = vraw(429) Or vraw(322) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(6) = cumulativedice - 1
                    Else
                        tackledice(6) = 0
                    End If
                    If vLB2injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(333)) + 5
                        If vraw(329) = vraw(427) Or vraw(329) = vraw(428) Or vraw(329) = vraw(429) Or vraw(329) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(7) = cumulativedice - 1
                    Else
                        tackledice(7) = 0
                    End If
                    If vLB3injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(340)) + 5
                        If vraw(336) = vraw(427) Or vraw(336) = vraw(428) Or vraw(336) = vraw(429) Or vraw(336) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(8) = cumulativedice - 1
                    Else
                        tackledice(8) = 0
                    End If
                    If vLB4injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(347)) + 5
                        If vraw(343) = vraw(427) Or vraw(343) = vraw(428) Or vraw(343) = vraw(429) Or vraw(343) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(9) = cumulativedice - 1
                    Else
                        tackledice(9) = 0
                    End If
                    If vLB5injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(354)) + 5
                        If vraw(350) = vraw(427) Or vraw(350) = vraw(428) Or vraw(350) = vraw(429) Or vraw(350) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(10) = cumulativedice - 1
                    Else
                        tackledice(10) = 0
                    End If
                    If vLB6injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(361)) + 5
                        If vraw(357) = vraw(427) Or vraw(357) = vraw(428) Or vraw(357) = vraw(429) Or vraw(357) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(11) = cumulativedice - 1
                    Else
                        tackledice(11) = 0
                    End If
                    ' DL slots fill 12 to 17, so their ranges lie at the top of the span.
                    If vDL1injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(368)) + 5
                        If vraw(364) = vraw(430) Or vraw(364) = vraw(431) Or vraw(364) = vraw(432) Or vraw(364) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(12) = cumulativedice - 1
                    Else
                        tackledice(12) = 0
                    End If
                    If vDL2injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(375)) + 5
                        If vraw(371) = vraw(430) Or vraw(371) = vraw(431) Or vraw(371) = vraw(432) Or vraw(371) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(13) = cumulativedice - 1
                    Else
                        tackledice(13) = 0
                    End If
                    If vDL3injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(382)) + 5
                        If vraw(378) = vraw(430) Or vraw(378) = vraw(431) Or vraw(378) = vraw(432) Or vraw(378) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(14) = cumulativedice - 1
                    Else
                        tackledice(14) = 0
                    End If
                    If vDL4injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(389)) + 5
                        If vraw(385) = vraw(430) Or vraw(385) = vraw(431) Or vraw(385) = vraw(432) Or vraw(385) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(15) = cumulativedice - 1
                    Else
                        tackledice(15) = 0
                    End If
                    If vDL5injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(396)) + 5
                        If vraw(392) = vraw(430) Or vraw(392) = vraw(431) Or vraw(392) = vraw(432) Or vraw(392) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(16) = cumulativedice - 1
                    Else
                        tackledice(16) = 0
                    End If
                    If vDL6injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(403)) + 5
                        If vraw(399) = vraw(430) Or vraw(399) = vraw(431) Or vraw(399) = vraw(432) Or vraw(399) = vraw(433) Then cumulativedice = cumulativedice + 10
                        tackledice(17) = cumulativedice - 1
                    Else
                        tackledice(17) = 0
                    End If
                    ' Worked example: only LB2 (rating 3) and DL4 (rating 0) are healthy. LB2 ends
                    ' at total 9 and holds 1 to 8; DL4 ends at total 14 and holds 9 to 13. With
                    ' rolls 1 to 13, LB2 wins 8 of them.
                    Dim tacktotal As Integer = Dice.Next(1, cumulativedice)
                    sackerid = ""
                    Do Until sackerid <> ""
                        ' Scan over 18 slots; injured slots sit at 0 and are passed over.
                        If tacktotal <= tackledice(counter2) Then
                            Select Case counter2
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
                            counter2 = counter2 + 1
                            ' Wraps at 18 and redraws the roll.
                            If counter2 = 18 Then
                                counter2 = 0
                                tacktotal = Dice.Next(1, cumulativedice)
                            End If
                        End If
                    Loop

                ' Any Runyards outside 0 to 15: DB slots only.
                Case Else
                    Dim tackledice(5) As Integer
                    Dim cumulativedice As Integer = 1
                    Dim counter1 As Integer = 0
                    Dim counter2 As Integer = 0
                    ' Built like the home side's Case Else, from vraw and the v flags.
                    If vDB1injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(272)) + 5
                        If vraw(268) = vraw(423) Or vraw(268) = vraw(424) Or vraw(268) = vraw(425) Or vraw(268) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(0) = cumulativedice - 1
                    Else
                        tackledice(0) = 0
                    End If
                    If vDB2injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(281)) + 5
                        If vraw(277) = vraw(423) Or vraw(277) = vraw(424) Or vraw(277) = vraw(425) Or vraw(277) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(1) = cumulativedice - 1
                    Else
                        tackledice(1) = 0
                    End If
                    If vDB3injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(290)) + 5
                        If vraw(286) = vraw(423) Or vraw(286) = vraw(424) Or vraw(286) = vraw(425) Or vraw(286) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(2) = cumulativedice - 1
                    Else
                        tackledice(2) = 0
                    End If
                    If vDB4injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(299)) + 5
                        If vraw(295) = vraw(423) Or vraw(295) = vraw(424) Or vraw(295) = vraw(425) Or vraw(295) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(3) = cumulativedice - 1
                    Else
                        tackledice(3) = 0
                    End If
                    If vDB5injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(308)) + 5
                        If vraw(304) = vraw(423) Or vraw(304) = vraw(424) Or vraw(304) = vraw(425) Or vraw(304) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(4) = cumulativedice - 1
                    Else
                        tackledice(4) = 0
                    End If
                    If vDB6injured = False Then
                        cumulativedice = cumulativedice + CInt(vraw(317)) + 5
                        If vraw(313) = vraw(423) Or vraw(313) = vraw(424) Or vraw(313) = vraw(425) Or vraw(313) = vraw(426) Then cumulativedice = cumulativedice + 10
                        tackledice(5) = cumulativedice - 1
                    Else
                        tackledice(5) = 0
                    End If
                    ' Roll across the six DB ranges.
                    Dim tacktotal As Integer = Dice.Next(1, cumulativedice)
                    sackerid = ""
                    Do Until sackerid <> ""
                        If tacktotal <= tackledice(counter2) Then
                            Select Case counter2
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
                            End Select
                        Else
                            counter2 = counter2 + 1
                            ' Wraps at 6 and redraws.
                            If counter2 = 6 Then
                                counter2 = 0
                                tacktotal = Dice.Next(1, cumulativedice)
                            End If
                        End If
                    Loop

            End Select
            ' Same crediting step as for the home grid, applied to vDefense.
            Dim CounterD As Integer
            CounterD = 0
            Do Until CounterD = vDefense.RowCount
                ' A matching row gets one more tackle. A full grid with no match and no empty id
                ' cell records nothing.
                If vDefense.Item(0, CounterD).Value = sackerid Then
                    vDefense.Item(1, CounterD).Value = CInt(vDefense.Item(1, CounterD).Value) + 1
                    vDefense.Item(1, CounterD).Style.ForeColor = Color.White
                    ' Pushes the index so the loop ends after the increment below.
                    CounterD = vDefense.RowCount - 1
                ElseIf vDefense.Item(0, CounterD).Value = "" Then
                    ' The first empty id cell opens a new row with 1 tackle and 0 in columns 2 to
                    ' 5.
                    vDefense.Item(0, CounterD).Value = sackerid
                    vDefense.Item(1, CounterD).Style.ForeColor = Color.White
                    vDefense.Item(1, CounterD).Value = 1
                    vDefense.Item(2, CounterD).Value = 0
                    vDefense.Item(3, CounterD).Value = 0
                    vDefense.Item(4, CounterD).Value = 0
                    vDefense.Item(5, CounterD).Value = 0
                    ' Ends the scan on the next check.
                    CounterD = vDefense.RowCount - 1
                End If
                CounterD = CounterD + 1
            Loop
            CounterD = 0
            vDefense.Refresh()
            ' Re-sorts so the highest tackle counts come first.
            vDefense.Sort(vDefense.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        End If
        ' Runs for both sides, after the grid has been updated.
        Dim diceresult As Integer

        ' If Dice is a System.Random, this yields 1 or 2, so the tackler is named on about half of
        ' the calls.
        diceresult = Dice.Next(1, 3)
        If diceresult = 2 Then
            ' Worked example: for sackerid "52" this sets "by 52 ", with a trailing space.
            tackleris = "by " + sackerid + " "
        Else
            ' Cleared on the other outcome so a name from an earlier play does not carry over.
            tackleris = ""
        End If

    End Sub

End Class
