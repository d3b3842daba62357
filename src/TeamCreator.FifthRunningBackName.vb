' Keeps the starter pickers on the team form in step with the fifth running back's name box as it
' is edited. Each keystroke first carries the rename into nine starter controls. It then resets to
' "(none)" any starter whose text no longer equals a name in its allowed pool of name boxes, and
' recalculates ratings last. Running back and receiver starters draw on the running back and
' receiver names. Kick and punt returner starters also accept defensive back and kick returner
' names.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in RB5name, not just when editing ends. Suppose RBstarter1 shows
    ''' "Smith" and RB5name goes from "Smith" to "Smit". RBstarter1 follows the edit and becomes
    ''' "Smit", and typing the "h" back makes it "Smith" again.
    ''' </summary>
    Private Sub RB5name_TextChanged(sender As Object, e As EventArgs) Handles RB5name.TextChanged
        ' The rename must be applied before the checks below. If RBstarter1 still showed the old
        ' "Smith" while RB5name already read "Smit", and no other box held "Smith", the first
        ' check would reset it to "(none)" and the edit could no longer follow.
        FollowRename(namePrev, RB5name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' A starter is kept only if its text exactly equals one of RB1 to RB5 or WR1 to WR8. For
        ' example, if RBstarter1 shows "Jones" and none of those thirteen boxes holds "Jones", it
        ' becomes "(none)". A starter already at "(none)" is simply set to "(none)" again unless
        ' some box holds that text. Because the pool spans both running backs and receivers, a
        ' receiver's name is also a valid running back starter.
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then
            RBstarter1.Text = "(none)"
        End If
        ' Same pool and rule as the first running back starter, checked on its own. Two starters
        ' can therefore keep the same name.
        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then
            RBstarter2.Text = "(none)"
        End If
        ' Receiver starters use the same thirteen-box pool as the running back starters, so a
        ' running back's name is also accepted here.
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then
            WRstarter1.Text = "(none)"
        End If
        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then
            WRstarter2.Text = "(none)"
        End If
        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then
            WRstarter3.Text = "(none)"
        End If
        ' Returner starters check a wider pool: the thirteen running back and receiver boxes plus
        ' DB1 to DB6 and KR1 to KR4. A defensive back's name therefore survives here although it
        ' would be cleared from a running back or receiver starter.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If
        ' Same widened pool as the first kick returner starter.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If
        ' Punt returner starters use the same pool as the kick returner starters. That pool
        ' includes the KR name boxes.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If
        ' Same rule as the first punt returner starter. Once this check is done, every starter
        ' holds either a name found in its pool or "(none)".
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If
        ' Runs only after all nine starters are settled, so it sees the final names rather than a
        ' mix of old and new values.
        CalcRatings()
    End Sub

End Class
