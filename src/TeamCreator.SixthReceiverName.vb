Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextChanged fires on every keystroke, so a starter showing the old name follows each
    ''' partial edit. Emptying the box can clear the starter, and typing the name back does not
    ''' restore it, because the checks below only ever reset a slot to "(none)" and never fill one.
    ''' </summary>
    Private Sub WR6name_TextChanged(sender As Object, e As EventArgs) Handles WR6name.TextChanged
        ' The array passes the same nine starter labels that the checks below test, and
        ' FollowRename runs before any of those checks, so each slot is tested against the roster
        ' only after that call has finished with it. If a starter slot is added to the checks, it
        ' has to be added to this array too, or the call will not see it.
        FollowRename(namePrev, WR6name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        'Update position spots as needed
        'RB starters
        If RBstarter1.Text <> RB1name.Text And
            RBstarter1.Text <> RB2name.Text And
            RBstarter1.Text <> RB3name.Text And
            RBstarter1.Text <> RB4name.Text And
            RBstarter1.Text <> RB5name.Text And
            RBstarter1.Text <> WR1name.Text And
            RBstarter1.Text <> WR2name.Text And
            RBstarter1.Text <> WR3name.Text And
            RBstarter1.Text <> WR4name.Text And
            RBstarter1.Text <> WR5name.Text And
            RBstarter1.Text <> WR6name.Text And
            RBstarter1.Text <> WR6name.Text And
            RBstarter1.Text <> WR7name.Text And
            RBstarter1.Text <> WR8name.Text Then RBstarter1.Text = "(none)"
        ' RB slots accept any RB or WR roster name, the same pool the WR slots use, so a receiver
        ' can start at RB and the other way round.
        If RBstarter2.Text <> RB1name.Text And
            RBstarter2.Text <> RB2name.Text And
            RBstarter2.Text <> RB3name.Text And
            RBstarter2.Text <> RB4name.Text And
            RBstarter2.Text <> RB5name.Text And
            RBstarter2.Text <> WR1name.Text And
            RBstarter2.Text <> WR2name.Text And
            RBstarter2.Text <> WR3name.Text And
            RBstarter2.Text <> WR4name.Text And
            RBstarter2.Text <> WR5name.Text And
            RBstarter2.Text <> WR6name.Text And
            RBstarter2.Text <> WR6name.Text And
            RBstarter2.Text <> WR7name.Text And
            RBstarter2.Text <> WR8name.Text Then RBstarter2.Text = "(none)"
        'WR starters
        If WRstarter1.Text <> RB1name.Text And
            WRstarter1.Text <> RB2name.Text And
            WRstarter1.Text <> RB3name.Text And
            WRstarter1.Text <> RB4name.Text And
            WRstarter1.Text <> RB5name.Text And
            WRstarter1.Text <> WR1name.Text And
            WRstarter1.Text <> WR2name.Text And
            WRstarter1.Text <> WR3name.Text And
            WRstarter1.Text <> WR4name.Text And
            WRstarter1.Text <> WR5name.Text And
            WRstarter1.Text <> WR6name.Text And
            WRstarter1.Text <> WR6name.Text And
            WRstarter1.Text <> WR7name.Text And
            WRstarter1.Text <> WR8name.Text Then WRstarter1.Text = "(none)"
        ' A slot survives only when its text equals at least one of the RB1 to RB5 or WR1 to WR8
        ' boxes. Example: if WRstarter2 shows "Lee" and WR2name also holds "Lee", this edit to
        ' WR6name leaves the slot alone. If WR6name was the only box holding "Lee" and it now
        ' reads "Leo", no box matches, and the slot becomes "(none)" unless FollowRename has
        ' already changed its text. A slot that already reads "(none)" is set to "(none)" again
        ' unless some name box itself holds that text.
        If WRstarter2.Text <> RB1name.Text And
            WRstarter2.Text <> RB2name.Text And
            WRstarter2.Text <> RB3name.Text And
            WRstarter2.Text <> RB4name.Text And
            WRstarter2.Text <> RB5name.Text And
            WRstarter2.Text <> WR1name.Text And
            WRstarter2.Text <> WR2name.Text And
            WRstarter2.Text <> WR3name.Text And
            WRstarter2.Text <> WR4name.Text And
            WRstarter2.Text <> WR5name.Text And
            WRstarter2.Text <> WR6name.Text And
            WRstarter2.Text <> WR6name.Text And
            WRstarter2.Text <> WR7name.Text And
            WRstarter2.Text <> WR8name.Text Then WRstarter2.Text = "(none)"
        ' And does not short-circuit, so every comparison in this chain is evaluated even after
        ' one has already failed. Each operand only reads a Text property, so the outcome is the
        ' same as it would be with early exit. This slot is tested against the same RB and WR pool
        ' as WRstarter1 and WRstarter2, so it keeps the same name it would keep in any other
        ' receiver slot. Because the check only ever writes "(none)", two receiver slots that show
        ' the same name are both kept. Duplicates inside a group are removed only in the edit-box
        ' handlers.
        If WRstarter3.Text <> RB1name.Text And
            WRstarter3.Text <> RB2name.Text And
            WRstarter3.Text <> RB3name.Text And
            WRstarter3.Text <> RB4name.Text And
            WRstarter3.Text <> RB5name.Text And
            WRstarter3.Text <> WR1name.Text And
            WRstarter3.Text <> WR2name.Text And
            WRstarter3.Text <> WR3name.Text And
            WRstarter3.Text <> WR4name.Text And
            WRstarter3.Text <> WR5name.Text And
            WRstarter3.Text <> WR6name.Text And
            WRstarter3.Text <> WR6name.Text And
            WRstarter3.Text <> WR7name.Text And
            WRstarter3.Text <> WR8name.Text Then WRstarter3.Text = "(none)"
        'KR starters
        If KRstarter1.Text <> RB1name.Text And
            KRstarter1.Text <> RB2name.Text And
            KRstarter1.Text <> RB3name.Text And
            KRstarter1.Text <> RB4name.Text And
            KRstarter1.Text <> RB5name.Text And
            KRstarter1.Text <> WR1name.Text And
            KRstarter1.Text <> WR2name.Text And
            KRstarter1.Text <> WR3name.Text And
            KRstarter1.Text <> WR4name.Text And
            KRstarter1.Text <> WR5name.Text And
            KRstarter1.Text <> WR6name.Text And
            KRstarter1.Text <> WR6name.Text And
            KRstarter1.Text <> WR7name.Text And
            KRstarter1.Text <> WR8name.Text And
            KRstarter1.Text <> DB1name.Text And
            KRstarter1.Text <> DB2name.Text And
            KRstarter1.Text <> DB3name.Text And
            KRstarter1.Text <> DB4name.Text And
            KRstarter1.Text <> DB5name.Text And
            KRstarter1.Text <> DB6name.Text And
            KRstarter1.Text <> KR1name.Text And
            KRstarter1.Text <> KR2name.Text And
            KRstarter1.Text <> KR3name.Text And
            KRstarter1.Text <> KR4name.Text Then KRstarter1.Text = "(none)"
        ' Return slots use a wider pool than RB and WR: every RB, WR, DB and KR box. DB names can
        ' only keep a starter in KR and PR slots.
        If KRstarter2.Text <> RB1name.Text And
            KRstarter2.Text <> RB2name.Text And
            KRstarter2.Text <> RB3name.Text And
            KRstarter2.Text <> RB4name.Text And
            KRstarter2.Text <> RB5name.Text And
            KRstarter2.Text <> WR1name.Text And
            KRstarter2.Text <> WR2name.Text And
            KRstarter2.Text <> WR3name.Text And
            KRstarter2.Text <> WR4name.Text And
            KRstarter2.Text <> WR5name.Text And
            KRstarter2.Text <> WR6name.Text And
            KRstarter2.Text <> WR6name.Text And
            KRstarter2.Text <> WR7name.Text And
            KRstarter2.Text <> WR8name.Text And
            KRstarter2.Text <> DB1name.Text And
            KRstarter2.Text <> DB2name.Text And
            KRstarter2.Text <> DB3name.Text And
            KRstarter2.Text <> DB4name.Text And
            KRstarter2.Text <> DB5name.Text And
            KRstarter2.Text <> DB6name.Text And
            KRstarter2.Text <> KR1name.Text And
            KRstarter2.Text <> KR2name.Text And
            KRstarter2.Text <> KR3name.Text And
            KRstarter2.Text <> KR4name.Text Then KRstarter2.Text = "(none)"
        'PR starters
        If PRstarter1.Text <> RB1name.Text And
            PRstarter1.Text <> RB2name.Text And
            PRstarter1.Text <> RB3name.Text And
            PRstarter1.Text <> RB4name.Text And
            PRstarter1.Text <> RB5name.Text And
            PRstarter1.Text <> WR1name.Text And
            PRstarter1.Text <> WR2name.Text And
            PRstarter1.Text <> WR3name.Text And
            PRstarter1.Text <> WR4name.Text And
            PRstarter1.Text <> WR5name.Text And
            PRstarter1.Text <> WR6name.Text And
            PRstarter1.Text <> WR6name.Text And
            PRstarter1.Text <> WR7name.Text And
            PRstarter1.Text <> WR8name.Text And
            PRstarter1.Text <> DB1name.Text And
            PRstarter1.Text <> DB2name.Text And
            PRstarter1.Text <> DB3name.Text And
            PRstarter1.Text <> DB4name.Text And
            PRstarter1.Text <> DB5name.Text And
            PRstarter1.Text <> DB6name.Text And
            PRstarter1.Text <> KR1name.Text And
            PRstarter1.Text <> KR2name.Text And
            PRstarter1.Text <> KR3name.Text And
            PRstarter1.Text <> KR4name.Text Then PRstarter1.Text = "(none)"
        ' This is the last slot check. CalcRatings must stay after it so the ratings read the
        ' starter labels after every reset.
        If PRstarter2.Text <> RB1name.Text And
            PRstarter2.Text <> RB2name.Text And
            PRstarter2.Text <> RB3name.Text And
            PRstarter2.Text <> RB4name.Text And
            PRstarter2.Text <> RB5name.Text And
            PRstarter2.Text <> WR1name.Text And
            PRstarter2.Text <> WR2name.Text And
            PRstarter2.Text <> WR3name.Text And
            PRstarter2.Text <> WR4name.Text And
            PRstarter2.Text <> WR5name.Text And
            PRstarter2.Text <> WR6name.Text And
            PRstarter2.Text <> WR6name.Text And
            PRstarter2.Text <> WR7name.Text And
            PRstarter2.Text <> WR8name.Text And
            PRstarter2.Text <> DB1name.Text And
            PRstarter2.Text <> DB2name.Text And
            PRstarter2.Text <> DB3name.Text And
            PRstarter2.Text <> DB4name.Text And
            PRstarter2.Text <> DB5name.Text And
            PRstarter2.Text <> DB6name.Text And
            PRstarter2.Text <> KR1name.Text And
            PRstarter2.Text <> KR2name.Text And
            PRstarter2.Text <> KR3name.Text And
            PRstarter2.Text <> KR4name.Text Then PRstarter2.Text = "(none)"
        'update the ratings since player positions changed
        CalcRatings()
    End Sub
End Class
