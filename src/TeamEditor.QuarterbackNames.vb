' Keeps the starter slots consistent with the player name boxes while names are typed, for the
' four quarterback boxes and the first running-back box. Each handler first calls FollowRename
' with the shared namePrev, the edited box and the starter slots that box can feed. It then
' compares each of those slots against every name box eligible for it and resets any slot that
' matches none of them to "(none)". CalcRatings then recomputes from the updated slots.
' FollowRename has to run before the comparison, or a slot that held the old name would be cleared
' instead of carried over.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on every keystroke in the first quarterback box, so the check below runs for each
    ''' intermediate spelling, not just the final one.
    ''' </summary>
    Private Sub QB1name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QB1name.TextChanged
        ' Only QBstarter1 is passed because it is the one quarterback slot this file maintains;
        ' namePrev is read here but never assigned in this file.
        FollowRename(namePrev, QB1name, {QBstarter1})

        ' The starter stays only if its text exactly equals one of the four QB name boxes.
        ' FollowRename has already moved a starter holding the old name to the new one, so
        ' editing "Smith" to "Smitt" keeps him in the slot.
        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            ' If the starter text is already "(none)" and no box contains that literal text, the
            ' condition still holds. The slot is rewritten unchanged and CalcRatings runs again on
            ' each keystroke.
            QBstarter1.Text = "(none)"
            ' Ratings are recalculated only when the slot was reset; a plain rename that
            ' FollowRename carried over does not trigger CalcRatings from this handler.
            CalcRatings()
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the first quarterback box. The slot is checked against all four boxes, not just
    ''' this one, so a starter named in any other box survives edits here.
    ''' </summary>
    Private Sub QB2name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QB2name.TextChanged
        FollowRename(namePrev, QB2name, {QBstarter1})

        ' Example: the starter reads "Brown", which is also in the third box, and the second box
        ' is being edited. Brown is still matched, so the slot stays filled.
        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            QBstarter1.Text = "(none)"
            CalcRatings()
        End If

    End Sub

    Private Sub QB3name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QB3name.TextChanged
        ' The same starter list and namePrev are shared by all four quarterback handlers, so they
        ' must agree on how FollowRename is called.
        FollowRename(namePrev, QB3name, {QBstarter1})

        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            QBstarter1.Text = "(none)"
            CalcRatings()
        End If

    End Sub

    ''' <summary>
    ''' The last of the four identical quarterback handlers; a fifth quarterback box would need a
    ''' matching handler and a new comparison in all four conditions.
    ''' </summary>
    Private Sub QB4name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QB4name.TextChanged
        FollowRename(namePrev, QB4name, {QBstarter1})

        If QBstarter1.Text <> QB1name.Text And QBstarter1.Text <> QB2name.Text And QBstarter1.Text <> QB3name.Text And QBstarter1.Text <> QB4name.Text Then
            QBstarter1.Text = "(none)"
            CalcRatings()
        End If

    End Sub

    ''' <summary>
    ''' This checks every RB, WR, KR and PR starter, not just the one that held RB1. Emptying one
    ''' running back's box can empty several slots in one pass.
    ''' </summary>
    Private Sub RB1name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB1name.TextChanged
        ' Nine slots are passed because a running back's name can appear in running-back,
        ' receiver, kick-return and punt-return slots.
        FollowRename(namePrev, RB1name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' The running-back and receiver slots accept any of the five RB boxes or the WR boxes. An
        ' empty starter survives as long as some listed box is also empty, because "" equals "".
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then
            RBstarter1.Text = "(none)"
        End If

        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then
            RBstarter2.Text = "(none)"
        End If

        ' Receiver slots use the same eligibility list as the running-back slots, so a running
        ' back may start at receiver and a receiver at running back.
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then
            WRstarter1.Text = "(none)"
        End If

        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then
            WRstarter2.Text = "(none)"
        End If

        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then
            WRstarter3.Text = "(none)"
        End If

        ' Kick-return slots widen the list to the DB and KR boxes as well. A defensive back named
        ' only in a DB box keeps this slot while the same name would clear an RB or WR slot.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If

        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If

        ' Punt-return slots use the same wider list as the kick-return slots, including the KR
        ' boxes, so a player entered only as a kick returner can still return punts.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If

        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If

        ' Unlike the quarterback handlers, this handler recalculates unconditionally. Ratings are
        ' refreshed after every keystroke, whether or not any slot was reset.
        CalcRatings()

    End Sub


End Class
