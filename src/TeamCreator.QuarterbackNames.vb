' Keeps the starter slots on the TeamCreator form consistent with the player name boxes while
' those boxes are being typed in. Each handler passes namePrev, the edited box and the starter
' slots tied to that box to FollowRename. It then tests each of those slots against the name boxes
' the slot may draw from, and sets any slot whose text matches none of them to "(none)". The test
' runs after FollowRename, so whatever FollowRename leaves in a slot is what gets checked.
' CalcRatings then refreshes the ratings, though the quarterback and RB1 handlers decide
' differently when to call it.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to QB1name. The four QB handlers differ only in the box they pass to
    ''' FollowRename, so editing any QB box rechecks the single quarterback starter against all four
    ''' boxes. namePrev is a form field shared by every handler here.
    ''' </summary>
    Private Sub QB1name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB1name.TextChanged
        FollowRename(namePrev, QB1name, {QBstarter1})
        ' Each keystroke in any QB box raises TextChanged, so a rename passes through partial
        ' names. Renaming "Jones" to "Jonas" passes through "Jon"; FollowRename moves QBstarter1
        ' along at each step, so it ends as "Jonas". Emptying the box clears the starter unless
        ' another QB box holds the name.
        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            ' Reached only when the starter text equals none of the four boxes. Because the test
            ' is plain string inequality, an empty starter is kept while any QB box is empty. A
            ' starter already showing "(none)" is rewritten, and ratings are recalculated, on
            ' every keystroke unless some box literally reads "(none)".
            QBstarter1.Text = "(none)"
            ' Ratings are recomputed only after a reset, so an edit that leaves the starter valid
            ' does not call CalcRatings from this handler.
            CalcRatings()

        End If
    End Sub

    Private Sub QB2name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB2name.TextChanged
        ' QB2name is passed here, so FollowRename sees the box that actually changed while the
        ' validity test below stays the same four-way check.
        FollowRename(namePrev, QB2name, {QBstarter1})
        ' And does not short-circuit, so all four comparisons are evaluated every time. The
        ' outcome matches AndAlso because reading Text has no side effect here.
        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            QBstarter1.Text = "(none)"
            CalcRatings()

        End If
    End Sub

    Private Sub QB3name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB3name.TextChanged
        ' Same sequence as the other QB handlers, with QB3name as the edited box.
        FollowRename(namePrev, QB3name, {QBstarter1})
        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            QBstarter1.Text = "(none)"
            CalcRatings()

        End If
    End Sub

    Private Sub QB4name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QB4name.TextChanged
        ' Same sequence as the other QB handlers, with QB4name as the edited box.
        FollowRename(namePrev, QB4name, {QBstarter1})
        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            QBstarter1.Text = "(none)"
            CalcRatings()

        End If
    End Sub

    Private Sub RB1name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1name.TextChanged
        ' RB1 is tied to nine starter slots across rushing, receiving and return roles, so one
        ' edit can touch all of them. The RB and WR slots are tested against the RB1 to RB5 and
        ' WR1 to WR8 boxes. Each If resets only its own slot, so orphaning RBstarter2 leaves
        ' RBstarter1 untouched.
        FollowRename(namePrev, RB1name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        'RB
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then RBstarter1.Text = "(none)"
        ' A slot is kept when its text matches any listed box, including an empty one. For
        ' example, if RBstarter2 and WR7name are both blank, the slot stays blank rather than
        ' becoming "(none)".
        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then RBstarter2.Text = "(none)"

        'WR
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then WRstarter1.Text = "(none)"
        ' Receiver slots use the same RB-plus-WR pool as the running back slots. For example,
        ' WRstarter2 holding "Ford" with that name only in RB3name passes the test and is kept.
        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then WRstarter2.Text = "(none)"
        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then WRstarter3.Text = "(none)"

        'KR
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then KRstarter1.Text = "(none)"
        ' Kick-return slots draw from a wider pool: the RB and WR boxes plus DB1 to DB6 and KR1 to
        ' KR4. A defensive back or dedicated returner named here therefore survives an RB1 edit.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then KRstarter2.Text = "(none)"

        'PR
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then PRstarter1.Text = "(none)"
        ' Punt-return slots use the same pool as the kick-return slots. No check compares one
        ' starter slot with another, so one name may fill a KR slot and a PR slot at the same
        ' time.
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then PRstarter2.Text = "(none)"


        ' Unlike the QB handlers, this recomputes ratings after every RB1 change, whether or not
        ' any slot was reset. It runs once after all slot checks, so the slot resets above do not
        ' each trigger a recalculation.
        CalcRatings()
    End Sub

End Class
