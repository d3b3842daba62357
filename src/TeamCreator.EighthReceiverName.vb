' Keeps the depth-chart starter slots in step with the roster name boxes whenever the eighth
' receiver's name or the first lineman's name is edited. Each handler runs on its box's
' TextChanged event and first calls FollowRename with the shared namePrev field, the edited box
' and the starter boxes that can hold that player. It then resets to "(none)" any starter slot
' whose text no longer equals an eligible name box, and finally calls CalcRatings. The order
' matters: the slots are cleaned before CalcRatings runs, so the ratings are computed from the
' cleaned slots.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ' This sub handles the player names / the quality of the team (ratings)

#Region " Player Names / Rating Sub "

    ''' <summary>
    ''' Runs on every keystroke in WR8name, so the whole check and the rating recalculation repeat
    ''' for each character typed.
    ''' </summary>
    Private Sub WR8name_TextChanged(sender As System.Object, e As System.EventArgs) Handles WR8name.TextChanged
        ' The list holds only the running back, receiver, kick returner and punt returner starter
        ' slots, because a receiver name can only appear in those slots; the offensive line slots
        ' are left alone here.
        FollowRename(namePrev, WR8name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' A running back slot is kept if its text equals any RB or WR name box, so a receiver may
        ' also start at running back. Because the conditions are joined with And, the reset
        ' happens only when every comparison is unequal. For example, if RBstarter1 shows "Smith"
        ' and no RB or WR box holds "Smith", every test is true and the slot becomes "(none)". If
        ' any one box holds "Smith", one test is false and the slot is kept.
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And _
            RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And _
            RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then
            ' "(none)" is the marker for an empty slot, and the same text is written by every
            ' reset in both handlers.
            RBstarter1.Text = "(none)"
        End If

        ' This test uses the same RB and WR pool as the first running back slot, so the two
        ' running back slots follow one rule.
        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And _
                RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And _
                RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then
            RBstarter2.Text = "(none)"
        End If

        ' The three receiver slots accept the same RB and WR pool as the running back slots, not
        ' the receiver boxes alone.
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And _
                WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And _
                WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then
            WRstarter1.Text = "(none)"
        End If

        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And _
               WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And _
               WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then
            WRstarter2.Text = "(none)"
        End If

        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And _
               WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And _
               WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then
            WRstarter3.Text = "(none)"
        End If

        ' The kick return slots accept a wider pool that also includes the DB and KR name boxes. A
        ' defensive back or a kicking specialist named there stays in the slot when a receiver is
        ' renamed.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And _
               KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And _
               KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And _
               KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And _
               KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If

        ' This uses the same wider RB, WR, DB and KR pool as the first kick return slot.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And _
               KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And _
               KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And _
               KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And _
               KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If

        ' The punt return slots use the same wider RB, WR, DB and KR pool as the kick return
        ' slots.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And _
         PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And _
         PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And _
         PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And _
         PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If

        ' Last slot check. After it, every slot in the list passed to FollowRename either names a
        ' current eligible player or reads "(none)".
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And _
            PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And _
            PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And _
            PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And _
            PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If

        ' CalcRatings is called only after all slots are checked, so a rating is never computed
        ' from a slot that is about to be reset.
        CalcRatings()

    End Sub

    ''' <summary>
    ''' Does the same job for the offensive line, with its own smaller set of slots and a pool made
    ''' only of OL name boxes.
    ''' </summary>
    Private Sub OL1name_TextChanged(sender As System.Object, e As System.EventArgs) Handles OL1name.TextChanged
        ' Only the five offensive line starter slots are passed, because a lineman name cannot
        ' appear in the back, receiver or return slots.
        FollowRename(namePrev, OL1name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})

        ' Each line slot is kept only if it equals one of OL1name through OL8name. For example, a
        ' slot showing "Jones" when no OL box holds "Jones" fails no test and is reset. The five
        ' checks are independent, so two slots can end up showing the same lineman.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And _
         OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            OLstarter1.Text = "(none)"
        End If
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And _
         OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And _
         OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And _
         OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And _
         OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If

        ' The team quality is recalculated here, after the line slots are cleaned, for the same
        ' reason as at the end of the receiver handler.
        CalcRatings()

    End Sub

#End Region

End Class
