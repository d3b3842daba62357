Imports System.ComponentModel
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the defender credited with the tackle on a fake punt, stores the name in
    ''' fakeTackleMan, then records the tackle in the defending team's table. Under 10 yards of
    ''' fakeLength the pool is linebackers and linemen. At 10 or more, defensive backs take the
    ''' linemen's places.
    ''' </summary>
    Public Sub FakeTackler()

        ' This is cleared first because every pick loop below runs until it holds a name.
        fakeTackleMan = ""
        ' The test is strict, so a fakeLength of exactly 10 already switches to the defensive-back
        ' pool while 9 keeps the linemen. Zero and negative lengths also take this branch.
        If fakeLength < 10 Then
            ' Slots are visited from 12 down to 1 and then wrap to 12. The LB6 slot is always
            ' offered first, and each slot keeps its fixed turn.
            Dim z As Integer = 12
            ' When vposssb is hidden the tackler comes from vraw and is tallied in vDefense. When
            ' it is shown, both come from hraw and hDefense. The tally below makes the same test,
            ' so the two choices must stay in step.
            If vposssb.Visible = False Then
                ' The loop condition is checked only at the top of each pass. One pass therefore
                ' visits exactly one slot and draws one fresh roll for it, whether that slot is
                ' taken or passed.
                Do Until fakeTackleMan <> ""
                    ' Dice.Next(1, 4) returns 1, 2 or 3, so roll <> 2 accepts an eligible slot two
                    ' times in three. For example, if LB6 and DL6 are both eligible, the first
                    ' pass takes LB6 with chance 2/3 and DL6 with chance 1/3 × 2/3 = 2/9.
                    Dim roll As Integer = Dice.Next(1, 4)
                    ' Even values of z name linebackers and odd values name linemen. LBn sits at z
                    ' = 2n and DLn at z = 2n - 1, so 12 is LB6, 11 is DL6, 2 is LB1 and 1 is DL1.
                    Select Case z
                        Case 12
                            ' A slot is eligible only if it is not injured, its name has more than
                            ' one character and it is not the kick returner. An empty or
                            ' one-character entry counts as an unfilled slot. The loop ends only
                            ' once some slot is accepted.
                            If vLB6injured = False And vraw(357).Length > 1 And roll <> 2 And vraw(357) <> kickreturner Then
                                ' Once a name is stored, z is left as it is. The next loop check
                                ' sees a non-empty name and exits, so z is not read again.
                                fakeTackleMan = vraw(357)
                            Else
                                ' A failed roll moves on just like an ineligible slot. A healthy
                                ' LB6 that rolls 2 therefore gets no second chance until the walk
                                ' has passed every lower slot and wrapped.
                                z = z - 1
                            End If
                        Case 11
                            ' The linemen's names sit at vraw indices 364 to 399, seven apart,
                            ' with DL1 at 364 and DL6 at 399. The linebackers sit at 322 to 357,
                            ' also seven apart, with LB6 at 357. Each index must stay paired with
                            ' the injury flag of the same position.
                            If vDL6injured = False And vraw(399).Length > 1 And roll <> 2 And vraw(399) <> kickreturner Then
                                fakeTackleMan = vraw(399)
                            Else
                                z = z - 1
                            End If
                        Case 10
                            ' The kick-returner test compares names only, so any defender whose
                            ' entry equals kickreturner is skipped here, however healthy.
                            If vLB5injured = False And vraw(350).Length > 1 And roll <> 2 And vraw(350) <> kickreturner Then
                                fakeTackleMan = vraw(350)
                            Else
                                z = z - 1
                            End If
                        Case 9
                            ' Take the case where every slot is eligible. DL5 at z = 9 is taken on
                            ' the first lap only after three misses above it, which has chance
                            ' (1/3)^3 × 2/3 = 2/81.
                            If vDL5injured = False And vraw(392).Length > 1 And roll <> 2 And vraw(392) <> kickreturner Then
                                fakeTackleMan = vraw(392)
                            Else
                                z = z - 1
                            End If
                        Case 8
                            If vLB4injured = False And vraw(343).Length > 1 And roll <> 2 And vraw(343) <> kickreturner Then
                                fakeTackleMan = vraw(343)
                            Else
                                z = z - 1
                            End If
                        Case 7
                            If vDL4injured = False And vraw(385).Length > 1 And roll <> 2 And vraw(385) <> kickreturner Then
                                fakeTackleMan = vraw(385)
                            Else
                                z = z - 1
                            End If
                        Case 6
                            If vLB3injured = False And vraw(336).Length > 1 And roll <> 2 And vraw(336) <> kickreturner Then
                                fakeTackleMan = vraw(336)
                            Else
                                z = z - 1
                            End If
                        Case 5
                            If vDL3injured = False And vraw(378).Length > 1 And roll <> 2 And vraw(378) <> kickreturner Then
                                fakeTackleMan = vraw(378)
                            Else
                                z = z - 1
                            End If
                        Case 4
                            If vLB2injured = False And vraw(329).Length > 1 And roll <> 2 And vraw(329) <> kickreturner Then
                                fakeTackleMan = vraw(329)
                            Else
                                z = z - 1
                            End If
                        Case 3
                            If vDL2injured = False And vraw(371).Length > 1 And roll <> 2 And vraw(371) <> kickreturner Then
                                fakeTackleMan = vraw(371)
                            Else
                                z = z - 1
                            End If
                        Case 2
                            ' LB1 is the last even slot. A miss here sends the walk to the Case
                            ' Else slot for DL1, not straight back to 12.
                            If vLB1injured = False And vraw(322).Length > 1 And roll <> 2 And vraw(322) <> kickreturner Then
                                fakeTackleMan = vraw(322)
                            Else
                                z = z - 1
                            End If
                        ' In practice Case Else is reached only at z = 1. z starts at 12, falls by
                        ' one per miss and is reset to 12 before it can go below 1.
                        Case Else
                            If vDL1injured = False And vraw(364).Length > 1 And roll <> 2 And vraw(364) <> kickreturner Then
                                ' DL1 is the last slot of each lap and so the least likely first
                                ' pick. With all twelve slots eligible, its first-lap chance is
                                ' (1/3)^11 × 2/3.
                                fakeTackleMan = vraw(364)
                            Else
                                ' After slot 1 the walk wraps back to 12 instead of ending, so
                                ' rejected rolls just give every slot another turn.
                                z = 12
                            End If
                    End Select
                Loop
            Else
                ' This is the same walk over hraw with the h injury flags. z still holds 12
                ' because it is declared before the visibility test and only one branch runs.
                Do Until fakeTackleMan <> ""
                    Dim roll As Integer = Dice.Next(1, 4)
                    Select Case z
                        Case 12
                            ' hraw is read at the same indices as vraw, so both rosters must share
                            ' one layout for the slots to name the right positions.
                            If hLB6injured = False And hraw(357).Length > 1 And roll <> 2 And hraw(357) <> kickreturner Then
                                fakeTackleMan = hraw(357)
                            Else
                                z = z - 1
                            End If
                        Case 11
                            If hDL6injured = False And hraw(399).Length > 1 And roll <> 2 And hraw(399) <> kickreturner Then
                                fakeTackleMan = hraw(399)
                            Else
                                z = z - 1
                            End If
                        Case 10
                            If hLB5injured = False And hraw(350).Length > 1 And roll <> 2 And hraw(350) <> kickreturner Then
                                fakeTackleMan = hraw(350)
                            Else
                                z = z - 1
                            End If
                        Case 9
                            If hDL5injured = False And hraw(392).Length > 1 And roll <> 2 And hraw(392) <> kickreturner Then
                                fakeTackleMan = hraw(392)
                            Else
                                z = z - 1
                            End If
                        Case 8
                            If hLB4injured = False And hraw(343).Length > 1 And roll <> 2 And hraw(343) <> kickreturner Then
                                fakeTackleMan = hraw(343)
                            Else
                                z = z - 1
                            End If
                        Case 7
                            If hDL4injured = False And hraw(385).Length > 1 And roll <> 2 And hraw(385) <> kickreturner Then
                                fakeTackleMan = hraw(385)
                            Else
                                z = z - 1
                            End If
                        Case 6
                            If hLB3injured = False And hraw(336).Length > 1 And roll <> 2 And hraw(336) <> kickreturner Then
                                fakeTackleMan = hraw(336)
                            Else
                                z = z - 1
                            End If
                        Case 5
                            If hDL3injured = False And hraw(378).Length > 1 And roll <> 2 And hraw(378) <> kickreturner Then
                                fakeTackleMan = hraw(378)
                            Else
                                z = z - 1
                            End If
                        Case 4
                            If hLB2injured = False And hraw(329).Length > 1 And roll <> 2 And hraw(329) <> kickreturner Then
                                fakeTackleMan = hraw(329)
                            Else
                                z = z - 1
                            End If
                        Case 3
                            If hDL2injured = False And hraw(371).Length > 1 And roll <> 2 And hraw(371) <> kickreturner Then
                                fakeTackleMan = hraw(371)
                            Else
                                z = z - 1
                            End If
                        Case 2
                            If hLB1injured = False And hraw(322).Length > 1 And roll <> 2 And hraw(322) <> kickreturner Then
                                fakeTackleMan = hraw(322)
                            Else
                                z = z - 1
                            End If
                        Case Else
                            If hDL1injured = False And hraw(364).Length > 1 And roll <> 2 And hraw(364) <> kickreturner Then
                                fakeTackleMan = hraw(364)
                            Else
                                ' The wrap mirrors the vraw branch, so every eligible hraw slot
                                ' keeps getting turns until one roll succeeds.
                                z = 12
                            End If
                    End Select
                Loop
            End If
        Else
            ' At 10 yards or more the walk is the same, but the odd slots hold DB6 down to DB1 in
            ' place of the linemen.
            Dim z As Integer = 12
            ' This branch declares its own z at 12. It reads vraw when vposssb is hidden, so that
            ' the tally further down writes to vDefense.
            If vposssb.Visible = False Then
                Do Until fakeTackleMan <> ""
                    Dim roll As Integer = Dice.Next(1, 4)
                    ' The pairing of z is kept: even z = 2n is still LBn, while odd z = 2n - 1 is
                    ' now DBn.
                    Select Case z
                        Case 12
                            If vLB6injured = False And vraw(357).Length > 1 And roll <> 2 And vraw(357) <> kickreturner Then
                                fakeTackleMan = vraw(357)
                            Else
                                z = z - 1
                            End If
                        Case 11
                            ' The defensive backs' names are at vraw 268 to 313, nine apart, with
                            ' DB1 at 268 and DB6 at 313. The linebacker indices are the same as in
                            ' the short-gain branch.
                            If vDB6injured = False And vraw(313).Length > 1 And roll <> 2 And vraw(313) <> kickreturner Then
                                fakeTackleMan = vraw(313)
                            Else
                                z = z - 1
                            End If
                        Case 10
                            If vLB5injured = False And vraw(350).Length > 1 And roll <> 2 And vraw(350) <> kickreturner Then
                                fakeTackleMan = vraw(350)
                            Else
                                z = z - 1
                            End If
                        Case 9
                            If vDB5injured = False And vraw(304).Length > 1 And roll <> 2 And vraw(304) <> kickreturner Then
                                fakeTackleMan = vraw(304)
                            Else
                                z = z - 1
                            End If
                        Case 8
                            If vLB4injured = False And vraw(343).Length > 1 And roll <> 2 And vraw(343) <> kickreturner Then
                                fakeTackleMan = vraw(343)
                            Else
                                z = z - 1
                            End If
                        Case 7
                            ' Only the odd slots change between the two pools. The linebackers
                            ' keep the same turns and the same odds whichever pool is used.
                            If vDB4injured = False And vraw(295).Length > 1 And roll <> 2 And vraw(295) <> kickreturner Then
                                fakeTackleMan = vraw(295)
                            Else
                                z = z - 1
                            End If
                        Case 6
                            If vLB3injured = False And vraw(336).Length > 1 And roll <> 2 And vraw(336) <> kickreturner Then
                                fakeTackleMan = vraw(336)
                            Else
                                z = z - 1
                            End If
                        Case 5
                            If vDB3injured = False And vraw(286).Length > 1 And roll <> 2 And vraw(286) <> kickreturner Then
                                fakeTackleMan = vraw(286)
                            Else
                                z = z - 1
                            End If
                        Case 4
                            If vLB2injured = False And vraw(329).Length > 1 And roll <> 2 And vraw(329) <> kickreturner Then
                                fakeTackleMan = vraw(329)
                            Else
                                z = z - 1
                            End If
                        Case 3
                            If vDB2injured = False And vraw(277).Length > 1 And roll <> 2 And vraw(277) <> kickreturner Then
                                fakeTackleMan = vraw(277)
                            Else
                                z = z - 1
                            End If
                        Case 2
                            If vLB1injured = False And vraw(322).Length > 1 And roll <> 2 And vraw(322) <> kickreturner Then
                                fakeTackleMan = vraw(322)
                            Else
                                z = z - 1
                            End If
                        Case Else
                            ' DB1 is the last slot of each lap here, taking the place DL1 holds in
                            ' the short-gain walk.
                            If vDB1injured = False And vraw(268).Length > 1 And roll <> 2 And vraw(268) <> kickreturner Then
                                fakeTackleMan = vraw(268)
                            Else
                                z = 12
                            End If
                    End Select
                Loop
            Else
                ' The hraw version of the defensive-back walk uses the h injury flags and the same
                ' indices as the vraw version.
                Do Until fakeTackleMan <> ""
                    Dim roll As Integer = Dice.Next(1, 4)
                    Select Case z
                        Case 12
                            If hLB6injured = False And hraw(357).Length > 1 And roll <> 2 And hraw(357) <> kickreturner Then
                                fakeTackleMan = hraw(357)
                            Else
                                z = z - 1
                            End If
                        Case 11
                            If hDB6injured = False And hraw(313).Length > 1 And roll <> 2 And hraw(313) <> kickreturner Then
                                fakeTackleMan = hraw(313)
                            Else
                                z = z - 1
                            End If
                        Case 10
                            If hLB5injured = False And hraw(350).Length > 1 And roll <> 2 And hraw(350) <> kickreturner Then
                                fakeTackleMan = hraw(350)
                            Else
                                z = z - 1
                            End If
                        Case 9
                            If hDB5injured = False And hraw(304).Length > 1 And roll <> 2 And hraw(304) <> kickreturner Then
                                fakeTackleMan = hraw(304)
                            Else
                                z = z - 1
                            End If
                        Case 8
                            If hLB4injured = False And hraw(343).Length > 1 And roll <> 2 And hraw(343) <> kickreturner Then
                                fakeTackleMan = hraw(343)
                            Else
                                z = z - 1
                            End If
                        Case 7
                            If hDB4injured = False And hraw(295).Length > 1 And roll <> 2 And hraw(295) <> kickreturner Then
                                fakeTackleMan = hraw(295)
                            Else
                                z = z - 1
                            End If
                        Case 6
                            If hLB3injured = False And hraw(336).Length > 1 And roll <> 2 And hraw(336) <> kickreturner Then
                                fakeTackleMan = hraw(336)
                            Else
                                z = z - 1
                            End If
                        Case 5
                            If hDB3injured = False And hraw(286).Length > 1 And roll <> 2 And hraw(286) <> kickreturner Then
                                fakeTackleMan = hraw(286)
                            Else
                                z = z - 1
                            End If
                        Case 4
                            If hLB2injured = False And hraw(329).Length > 1 And roll <> 2 And hraw(329) <> kickreturner Then
                                fakeTackleMan = hraw(329)
                            Else
                                z = z - 1
                            End If
                        Case 3
                            If hDB2injured = False And hraw(277).Length > 1 And roll <> 2 And hraw(277) <> kickreturner Then
                                fakeTackleMan = hraw(277)
                            Else
                                z = z - 1
                            End If
                        Case 2
                            If hLB1injured = False And hraw(322).Length > 1 And roll <> 2 And hraw(322) <> kickreturner Then
                                fakeTackleMan = hraw(322)
                            Else
                                z = z - 1
                            End If
                        Case Else
                            If hDB1injured = False And hraw(268).Length > 1 And roll <> 2 And hraw(268) <> kickreturner Then
                                ' As in every branch, the accepted name ends the loop on the next
                                ' check, and the tally below then looks this name up.
                                fakeTackleMan = hraw(268)
                            Else
                                z = 12
                            End If
                    End Select
                Loop
            End If
        End If


        ' A positive fakeLength counts only as a plain tackle in column 1.
        If fakeLength > 0 Then
            ' lk indexes the rows of the table being updated. Each tally branch declares its own
            ' lk at 0, so the scan always starts at the top row.
            Dim lk As Integer = 0
            ' This is the same test as the pick: shown means the tackler came from hraw, so the
            ' tally goes to hDefense.
            If vposssb.Visible = True Then
                ' The tackler's row is found by name, not by position, because the sort after each
                ' update reorders the rows.
                Do Until lk = hDefense.RowCount
                    ' Column 0 holds the player name. The scan stops at the first matching row, so
                    ' if a name appeared in two rows, only the upper one would be counted.
                    If hDefense.Item(0, lk).Value = fakeTackleMan Then
                        ' CInt converts the stored cell value before one is added, so a cell
                        ' holding 3 becomes 4.
                        hDefense.Item(1, lk).Value = CInt(hDefense.Item(1, lk).Value) + 1
                        ' Only column 1 is redrawn in white, since only that count changes on this
                        ' path.
                        hDefense.Item(1, lk).Style.ForeColor = Color.White
                        ' Setting lk to the last index makes the lk += 1 below bring it to
                        ' RowCount, which ends the loop after the first match or the first new
                        ' row.
                        lk = hDefense.RowCount - 1
                    ElseIf hDefense.Item(0, lk).Value = "" Then
                        ' The first row with an empty name is taken as the next free row. The new
                        ' tackler starts with one tackle and zero in columns 2 to 5. If every row
                        ' already holds another name, the tackle is not recorded.
                        hDefense.Item(0, lk).Value = fakeTackleMan
                        ' Writing 1 directly means a new tackler's count does not depend on
                        ' whatever the empty row held before.
                        hDefense.Item(1, lk).Value = 1
                        hDefense.Item(1, lk).Style.ForeColor = Color.White
                        hDefense.Item(2, lk).Value = 0
                        hDefense.Item(3, lk).Value = 0
                        hDefense.Item(4, lk).Value = 0
                        hDefense.Item(5, lk).Value = 0
                        lk = hDefense.RowCount - 1
                    End If
                    ' This step runs on every pass, including after a match. That is what turns
                    ' the jump to RowCount - 1 into exactly RowCount.
                    lk += 1
                Loop
                ' Sorting by column 1 descending lists the leading tacklers first.
                hDefense.Refresh()
                ' The sort runs after every update, so the changed row may move at once. The next
                ' tally still finds it because the lookup goes by name.
                hDefense.Sort(hDefense.Columns(1), ListSortDirection.Descending)
            Else
                ' With vposssb hidden, the tackler was drawn from vraw, so the count goes to
                ' vDefense.
                Do Until lk = vDefense.RowCount
                    If vDefense.Item(0, lk).Value = fakeTackleMan Then
                        vDefense.Item(1, lk).Value = CInt(vDefense.Item(1, lk).Value) + 1
                        vDefense.Item(1, lk).Style.ForeColor = Color.White
                        lk = vDefense.RowCount - 1
                    ElseIf vDefense.Item(0, lk).Value = "" Then
                        vDefense.Item(0, lk).Value = fakeTackleMan
                        ' Here the colour is set before the value, the reverse of the hDefense
                        ' branch. The resulting cell is the same.
                        vDefense.Item(1, lk).Style.ForeColor = Color.White
                        vDefense.Item(1, lk).Value = 1
                        vDefense.Item(2, lk).Value = 0
                        vDefense.Item(3, lk).Value = 0
                        vDefense.Item(4, lk).Value = 0
                        vDefense.Item(5, lk).Value = 0
                        ' As above, this ends the scan after the new row is filled, so only one
                        ' empty row is claimed.
                        lk = vDefense.RowCount - 1
                    End If
                    lk += 1
                Loop

                ' The redraw and descending sort by column 1 match the hDefense branch, keeping
                ' both tables ordered the same way.
                vDefense.Refresh()
                vDefense.Sort(vDefense.Columns(1), ListSortDirection.Descending)

            End If
        Else
            ' A fakeLength of zero or less also counts as a tackle for loss in column 3, so a play
            ' with no gain is counted there too.
            Dim lk As Integer = 0
            ' The loss branch picks its table with the same visibility test, so it stays in step
            ' with the roster used for the pick.
            If vposssb.Visible = True Then
                Do Until lk = hDefense.RowCount
                    If hDefense.Item(0, lk).Value = fakeTackleMan Then
                        ' Columns 1 and 3 both rise by one, so a tackle for loss is also counted
                        ' as a tackle. For example, a row with 5 tackles and 1 for loss becomes 6
                        ' and 2.
                        hDefense.Item(1, lk).Value = CInt(hDefense.Item(1, lk).Value) + 1
                        hDefense.Item(3, lk).Value = CInt(hDefense.Item(3, lk).Value) + 1
                        hDefense.Item(1, lk).Style.ForeColor = Color.White
                        ' This jump ends the scan after the first match, so a tackle for loss is
                        ' never added twice.
                        lk = hDefense.RowCount - 1
                    ElseIf hDefense.Item(0, lk).Value = "" Then
                        hDefense.Item(0, lk).Value = fakeTackleMan
                        hDefense.Item(1, lk).Value = 1
                        hDefense.Item(1, lk).Style.ForeColor = Color.White
                        hDefense.Item(2, lk).Value = 0
                        ' A new row here starts with one tackle and one tackle for loss.
                        hDefense.Item(3, lk).Value = 1
                        hDefense.Item(4, lk).Value = 0
                        hDefense.Item(5, lk).Value = 0
                        lk = hDefense.RowCount - 1

                    End If
                    ' The step after the jump brings lk to RowCount, the same exit used in the
                    ' plain-tackle branch.
                    lk += 1
                Loop
                hDefense.Refresh()
                ' Sorting stays on column 1, not column 3. Tackles for loss do not affect the
                ' order.
                hDefense.Sort(hDefense.Columns(1), ListSortDirection.Descending)
            Else
                ' This is the vDefense copy of the loss tally, reached when vposssb is hidden.
                Do Until lk = vDefense.RowCount
                    If vDefense.Item(0, lk).Value = fakeTackleMan Then
                        vDefense.Item(1, lk).Value = CInt(vDefense.Item(1, lk).Value) + 1
                        ' This is the same double increment as in hDefense, so both tables keep
                        ' column 3 at or below column 1 for rows written here.
                        vDefense.Item(3, lk).Value = CInt(vDefense.Item(3, lk).Value) + 1
                        vDefense.Item(1, lk).Style.ForeColor = Color.White
                        lk = vDefense.RowCount - 1
                    ElseIf vDefense.Item(0, lk).Value = "" Then
                        vDefense.Item(0, lk).Value = fakeTackleMan
                        vDefense.Item(1, lk).Style.ForeColor = Color.White
                        vDefense.Item(1, lk).Value = 1
                        vDefense.Item(2, lk).Value = 0
                        ' A new vDefense row starts at 1 in both column 1 and column 3, as the
                        ' hDefense branch does.
                        vDefense.Item(3, lk).Value = 1
                        vDefense.Item(4, lk).Value = 0
                        vDefense.Item(5, lk).Value = 0
                        lk = vDefense.RowCount - 1

                    End If
                    lk += 1
                Loop
                vDefense.Refresh()
                ' After the sort, the next call's scan again starts at row 0 and finds the tackler
                ' by name.
                vDefense.Sort(vDefense.Columns(1), ListSortDirection.Descending)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Picks the target of a fake punt pass and stores the name in receivername. Unlike the tackler
    ''' pick, the kick returner is not excluded.
    ''' </summary>
    Public Sub DetermineFakeReceiver()
        ' y walks down from 8. Slots 8 to 3 are WR8 to WR3, slots 2 to -1 are RB5 to RB2, -2 is
        ' WR2, -3 is RB1, and anything lower is WR1, after which the walk wraps to 8. Each
        ' eligible slot passes the same two-in-three roll.
        Dim y As Integer = 8
        ' Clearing first makes the loop below run until a name is kept. It also discards any
        ' receiver left from an earlier call.
        receivername = ""
        ' When vposssb is shown the receiver comes from vraw, which is the other roster from the
        ' one FakeTackler draws the tackler from under the same test.
        If vposssb.Visible = True Then
            ' The loop stops only when a name survives both the roll and the holder check. A
            ' holder pick is reset to empty and keeps the loop going.
            Do Until receivername <> ""
                ' A fresh roll is drawn on every pass, including the pass that follows a rejected
                ' holder.
                Dim roll As Integer = Dice.Next(1, 4)
                ' The wide receivers' names sit at indices 115 to 192, eleven apart, from WR1 to
                ' WR8. The running backs sit at 60 to 104, also eleven apart, from RB1 to RB5.
                Select Case y
                    Case 8
                        ' WR8 is offered first on every lap. With WR8 eligible and not the holder,
                        ' it is picked on the first pass with chance 2/3.
                        If vWR8injured = False And vraw(192).Length > 1 And roll <> 2 Then
                            receivername = vraw(192)
                        Else
                            y = y - 1
                        End If
                    Case 7
                        ' With WR8 and WR7 both eligible, WR7 is the first-pass pick with chance
                        ' 1/3 × 2/3 = 2/9.
                        If vWR7injured = False And vraw(181).Length > 1 And roll <> 2 Then
                            receivername = vraw(181)
                        Else
                            y = y - 1
                        End If
                    Case 6
                        If vWR6injured = False And vraw(170).Length > 1 And roll <> 2 Then
                            receivername = vraw(170)
                        Else
                            y = y - 1
                        End If
                    Case 5
                        If vWR5injured = False And vraw(159).Length > 1 And roll <> 2 Then
                            receivername = vraw(159)
                        Else
                            y = y - 1
                        End If
                    Case 4
                        If vWR4injured = False And vraw(148).Length > 1 And roll <> 2 Then
                            receivername = vraw(148)
                        Else
                            y = y - 1
                        End If
                    Case 3
                        If vWR3injured = False And vraw(137).Length > 1 And roll <> 2 Then
                            receivername = vraw(137)
                        Else
                            y = y - 1
                        End If

                    ' After WR3 the walk drops into the running backs, RB5 down to RB2. WR2 and
                    ' WR1 come only after those.
                    Case 2
                        If vRB5injured = False And vraw(104).Length > 1 And roll <> 2 Then
                            receivername = vraw(104)
                        Else
                            y = y - 1
                        End If
                    Case 1
                        If vRB4injured = False And vraw(93).Length > 1 And roll <> 2 Then
                            receivername = vraw(93)
                        Else
                            y = y - 1
                        End If
                    Case 0
                        If vRB3injured = False And vraw(82).Length > 1 And roll <> 2 Then
                            receivername = vraw(82)
                        Else
                            y = y - 1
                        End If
                    Case -1
                        If vRB2injured = False And vraw(71).Length > 1 And roll <> 2 Then
                            receivername = vraw(71)
                        Else
                            y = y - 1
                        End If
                    Case -2
                        If vWR2injured = False And vraw(126).Length > 1 And roll <> 2 Then
                            receivername = vraw(126)
                        Else
                            y = y - 1
                        End If
                    ' RB1 sits at y = -3. A miss here takes y to -4, which Case Else handles as
                    ' WR1.
                    Case -3
                        If vRB1injured = False And vraw(60).Length > 1 And roll <> 2 Then
                            receivername = vraw(60)
                        Else
                            y = y - 1
                        End If
                    ' Case Else is in practice reached only at y = -4. Lower values arise only in
                    ' the holder step, which wraps them to 8 before the next pass.
                    Case Else
                        If vWR1injured = False And vraw(115).Length > 1 And roll <> 2 Then
                            receivername = vraw(115)
                        Else
                            ' The wrap gives every slot another turn, so the receiver walk, like
                            ' the tackler walk, runs until some roll succeeds.
                            y = 8
                        End If
                End Select


                ' Unless the fake is a run, the holder cannot be the receiver. The pick is undone
                ' and the walk moves on one slot. After a WR1 pick y is -4 or lower, so anything
                ' below -3 wraps to 8. The test compares the button caption, so it depends on that
                ' exact text.
                If puntFakeRun.Text <> "FAKE PUNT RUN" And receivername = Holder Then
                    ' Clearing the name keeps the loop running, so the holder is replaced rather
                    ' than accepted.
                    receivername = ""
                    ' The step skips the holder's slot. For example, if the holder is WR5 at y =
                    ' 5, y becomes 4 and WR4 is offered next.
                    y = y - 1
                    ' For example, if the holder is RB1 at y = -3, y becomes -4, which is below
                    ' -3. The walk then wraps to 8, so WR1 gets no turn right after.
                    If y < -3 Then
                        y = 8
                    End If
                End If
            Loop

        Else
            ' With vposssb hidden, the receiver comes from hraw with the h injury flags.
            Do Until receivername <> ""
                Dim roll As Integer = Dice.Next(1, 4)
                Select Case y
                    Case 8
                        ' hraw is read at the same indices as vraw, so WR8 through RB1 map to the
                        ' same slots here.
                        If hWR8injured = False And hraw(192).Length > 1 And roll <> 2 Then
                            receivername = hraw(192)
                        Else
                            y = y - 1
                        End If
                    Case 7
                        If hWR7injured = False And hraw(181).Length > 1 And roll <> 2 Then
                            receivername = hraw(181)
                        Else
                            y = y - 1
                        End If
                    Case 6
                        If hWR6injured = False And hraw(170).Length > 1 And roll <> 2 Then
                            receivername = hraw(170)
                        Else
                            y = y - 1
                        End If
                    Case 5
                        If hWR5injured = False And hraw(159).Length > 1 And roll <> 2 Then
                            receivername = hraw(159)
                        Else
                            y = y - 1
                        End If
                    Case 4
                        If hWR4injured = False And hraw(148).Length > 1 And roll <> 2 Then
                            receivername = hraw(148)
                        Else
                            y = y - 1
                        End If
                    Case 3
                        If hWR3injured = False And hraw(137).Length > 1 And roll <> 2 Then
                            receivername = hraw(137)
                        Else
                            y = y - 1
                        End If

                    Case 2
                        If hRB5injured = False And hraw(104).Length > 1 And roll <> 2 Then
                            receivername = hraw(104)
                        Else
                            y = y - 1
                        End If
                    Case 1
                        If hRB4injured = False And hraw(93).Length > 1 And roll <> 2 Then
                            receivername = hraw(93)
                        Else
                            y = y - 1
                        End If
                    Case 0
                        If hRB3injured = False And hraw(82).Length > 1 And roll <> 2 Then
                            receivername = hraw(82)
                        Else
                            y = y - 1
                        End If
                    Case -1
                        If hRB2injured = False And hraw(71).Length > 1 And roll <> 2 Then
                            receivername = hraw(71)
                        Else
                            y = y - 1
                        End If
                    Case -2
                        If hWR2injured = False And hraw(126).Length > 1 And roll <> 2 Then
                            receivername = hraw(126)
                        Else
                            y = y - 1
                        End If
                    Case -3
                        If hRB1injured = False And hraw(60).Length > 1 And roll <> 2 Then
                            receivername = hraw(60)
                        Else
                            y = y - 1
                        End If
                    Case Else
                        If hWR1injured = False And hraw(115).Length > 1 And roll <> 2 Then
                            receivername = hraw(115)
                        Else
                            ' This is the same wrap as the vraw branch, back to WR8 after a missed
                            ' WR1 turn.
                            y = 8
                        End If
                End Select
                ' This is the same holder test as in the vraw branch. When the caption reads FAKE
                ' PUNT RUN, a holder pick is kept.
                If puntFakeRun.Text <> "FAKE PUNT RUN" And receivername = Holder Then
                    receivername = ""
                    y = y - 1
                    ' This gives the same wrap rule as above, so any y below -3 after a holder
                    ' rejection restarts at 8.
                    If y < -3 Then
                        y = 8
                    End If
                End If
            Loop
        End If
    End Sub

End Class
