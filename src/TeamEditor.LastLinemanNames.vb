' Keeps the starter labels in step with the roster name boxes while names are typed. Each handler
' reacts to one name box's TextChanged event in a fixed order: it passes namePrev, the edited box
' and the starter labels that may draw from that box to FollowRename, then tests each of those
' labels against every name box its slot may use and resets any unmatched label to "(none)", and
' finally calls CalcRatings. The OL7 and OL8 handlers differ only in the box handed to
' FollowRename. The DB1 handler also covers the kick and punt returner labels, because DB names
' belong to their pool, and namePrev is read by every handler.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in OL7name. Each offensive line starter label keeps its pick only if
    ''' it exactly equals one of OL1name through OL8name; any other value becomes "(none)". A slot
    ''' holding this box's old name follows the edit first.
    ''' </summary>
    Private Sub OL7name_TextChanged(sender As Object, e As EventArgs) Handles OL7name.TextChanged
        ' FollowRename runs before the membership checks so that a slot holding this box's old
        ' name is carried to the new text first; with the order swapped, that slot would fail the
        ' check below and drop to "(none)" before it could follow. Only the five OL starter labels
        ' are passed, since they are the only labels checked against OL names.
        FollowRename(namePrev, OL7name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' The test is a chain of eight inequalities joined with And, so a label survives when it
        ' equals at least one of the eight boxes. Example: with OL3name and OLstarter1 both
        ' reading "Jones", the OL3 comparison is False, the whole chain is False and the label
        ' stays; once no box reads "Jones", every comparison is True and the label is reset. And
        ' evaluates every operand, which does not change the result here.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            OLstarter1.Text = "(none)"
        End If
        ' Each starter is checked on its own, so two slots naming the same player both survive;
        ' nothing here keeps the five picks distinct.
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If
        ' Ratings are recomputed last, after all five labels are settled, so CalcRatings never
        ' sees a label that is about to be reset.
        CalcRatings()
    End Sub

    Private Sub OL8name_TextChanged(sender As Object, e As EventArgs) Handles OL8name.TextChanged
        ' Same steps as the OL7 handler; only the box passed to FollowRename differs, so the
        ' starters follow a rename made in OL8name.
        FollowRename(namePrev, OL8name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            OLstarter1.Text = "(none)"
        End If
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If
        CalcRatings()
    End Sub

    Private Sub DB1name_TextChanged(sender As Object, e As EventArgs) Handles DB1name.TextChanged
        ' Eight labels go to FollowRename here: the four DB starters plus both KR and PR starters,
        ' because a DB name can fill a return slot and must be carried along there too.
        FollowRename(namePrev, DB1name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' DB starters accept only the six DB name boxes; a DB starter is never matched against RB,
        ' WR or KR names.
        If DBstarter1.Text <> DB1name.Text And DBstarter1.Text <> DB2name.Text And DBstarter1.Text <> DB3name.Text And DBstarter1.Text <> DB4name.Text And DBstarter1.Text <> DB5name.Text And DBstarter1.Text <> DB6name.Text Then
            DBstarter1.Text = "(none)"
        End If
        If DBstarter2.Text <> DB1name.Text And DBstarter2.Text <> DB2name.Text And DBstarter2.Text <> DB3name.Text And DBstarter2.Text <> DB4name.Text And DBstarter2.Text <> DB5name.Text And DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If
        If DBstarter3.Text <> DB1name.Text And DBstarter3.Text <> DB2name.Text And DBstarter3.Text <> DB3name.Text And DBstarter3.Text <> DB4name.Text And DBstarter3.Text <> DB5name.Text And DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If
        If DBstarter4.Text <> DB1name.Text And DBstarter4.Text <> DB2name.Text And DBstarter4.Text <> DB3name.Text And DBstarter4.Text <> DB4name.Text And DBstarter4.Text <> DB5name.Text And DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If
        ' The kick returner pool is every RB, WR, DB and KR name box, 5 + 8 + 6 + 4 = 23 names in
        ' all. A starter taken from any of those positions is kept; an emptied source box drops
        ' it to "(none)", while a renamed one takes it along.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If
        ' The second kick returner and both punt returners use the same pool as KRstarter1, so any
        ' change to that pool has to be made in all four conditions.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If
        ' CalcRatings runs once, after all eight labels here are settled, as in the OL handlers.
        CalcRatings()
    End Sub

End Class
