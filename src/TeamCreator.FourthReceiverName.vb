' Keeps the team's starter picks in step with the fourth receiver's name box as it is edited. Each
' text change first passes the saved previous name, the box and the nine starter controls to
' FollowRename. Each starter whose text no longer matches any name box in its pool is then reset
' to "(none)". CalcRatings runs last. Order matters: the follow step comes before the checks, so a
' starter that has just taken the new text matches WR4name and is kept instead of being cleared.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only WR4name's TextChanged is wired here, and it runs on every keystroke. A starter showing
    ''' the old name follows each keystroke, so the half-typed name keeps the pick.
    ''' </summary>
    Private Sub WR4name_TextChanged(sender As System.Object, e As System.EventArgs) Handles WR4name.TextChanged
        ' The nine controls passed here are the same ones checked below: two running back, three
        ' receiver, two kick return and two punt return starters. namePrev is state shared with
        ' FollowRename. This call has to stay ahead of the matching checks, because a starter
        ' still showing the old text would match no box and be reset.
        FollowRename(namePrev, WR4name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' Running back and receiver starters are kept if their text equals any of the five RB or
        ' eight WR boxes, whatever the slot. For example, WR4name is emptied from "Smith": a
        ' starter showing "Smith" becomes "(none)" unless RB2name or another box still holds
        ' "Smith".
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then
            ' The match is on exact text, so an empty starter counts as matched whenever any box
            ' in its pool is empty. It then stays empty instead of becoming "(none)".
            RBstarter1.Text = "(none)"
        End If

        ' The second running back starter is checked against the same thirteen boxes as the first:
        ' RB1 to RB5 and WR1 to WR8.
        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then
            RBstarter2.Text = "(none)"
        End If

        ' Receiver starters use the same thirteen-box pool as running back starters. A name typed
        ' only in an RB box can therefore stay as a receiver starter, and a WR name can stay as a
        ' running back starter.
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then
            WRstarter1.Text = "(none)"
        End If

        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then
            WRstarter2.Text = "(none)"
        End If

        ' The third receiver starter follows the same rule, so all five offensive starters share
        ' one pool.
        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then
            WRstarter3.Text = "(none)"
        End If

        ' Kick returners have a wider pool: the thirteen offensive boxes plus DB1 to DB6 and KR1
        ' to KR4, twenty-three boxes in all. For example, if KRstarter1 shows "Jones" and DB3name
        ' holds "Jones", the pick survives any edit to WR4name.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            ' A starter already showing "(none)" is written with the same text again, unless some
            ' name box itself holds "(none)".
            KRstarter1.Text = "(none)"
        End If

        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If

        ' Punt returners are checked against the same twenty-three boxes as kick returners. A
        ' defensive back or kick returner name is kept here but would be reset in an offensive
        ' starter slot.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If

        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If

        ' Ratings are recalculated only after every starter has been kept or reset, so CalcRatings
        ' sees the final selections for this keystroke.
        CalcRatings()

    End Sub

End Class
