' Keeps the depth-chart starter choices consistent with the roster name boxes after the second
' defensive back's name is edited. The handler first passes the shared field namePrev, the edited
' box and eight starter controls to FollowRename. It then tests those same eight starters against
' the current name boxes and sets any starter matching none of them to "(none)". Ratings are
' recalculated last, so they always see the settled starters.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when a defensive back's name changes. A starter showing the old name follows it first;
    ''' then every starter is checked against the whole current list. Only a starter naming no
    ''' listed player is reset.
    ''' Starters that still match are left alone, even if their name belongs to a different box than
    ''' before.
    ''' </summary>
    Private Sub DB2name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB2name.TextChanged
        ' The eight controls passed here are exactly the eight validated below, so whatever this
        ' call leaves in a starter is then checked against the boxes as they stand after the edit.
        FollowRename(namePrev, DB2name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' A defensive back starter must match one of the six DB boxes. If two boxes share a name,
        ' emptying one still leaves the starter valid through the other. A starter that is already
        ' "(none)" stays "(none)" unless a box holds that exact text.
        If DBstarter1.Text <> DB1name.Text And DBstarter1.Text <> DB2name.Text And DBstarter1.Text <> DB3name.Text And DBstarter1.Text <> DB4name.Text And DBstarter1.Text <> DB5name.Text And DBstarter1.Text <> DB6name.Text Then DBstarter1.Text = "(none)"
        ' Each starter is tested on its own line against all six boxes; VB's And evaluates every
        ' comparison, and resetting one starter does not change how the next is judged.
        If DBstarter2.Text <> DB1name.Text And DBstarter2.Text <> DB2name.Text And DBstarter2.Text <> DB3name.Text And DBstarter2.Text <> DB4name.Text And DBstarter2.Text <> DB5name.Text And DBstarter2.Text <> DB6name.Text Then DBstarter2.Text = "(none)"
        If DBstarter3.Text <> DB1name.Text And DBstarter3.Text <> DB2name.Text And DBstarter3.Text <> DB3name.Text And DBstarter3.Text <> DB4name.Text And DBstarter3.Text <> DB5name.Text And DBstarter3.Text <> DB6name.Text Then DBstarter3.Text = "(none)"
        ' Example: if DBstarter4 shows "Cole" and the only box with "Cole" was DB2name, now
        ' renamed, no DB box matches and DBstarter4 becomes "(none)".
        If DBstarter4.Text <> DB1name.Text And DBstarter4.Text <> DB2name.Text And DBstarter4.Text <> DB3name.Text And DBstarter4.Text <> DB4name.Text And DBstarter4.Text <> DB5name.Text And DBstarter4.Text <> DB6name.Text Then DBstarter4.Text = "(none)"
        ' A kick returner starter is valid when it matches any running back (1–5), wide receiver
        ' (1–8), defensive back (1–6) or KR box (1–4), so it is checked against far more boxes
        ' than a DB starter.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then KRstarter1.Text = "(none)"
        ' Example: KRstarter2 showing "Lee" stays while RB3name is "Lee", even if no DB box holds
        ' that name.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then KRstarter2.Text = "(none)"
        ' Punt returner starters accept the same set of boxes as kick returners, including the KR
        ' boxes.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then PRstarter1.Text = "(none)"
        ' Same pool as the line above; a starter left empty matches any empty name box and is
        ' kept.
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then PRstarter2.Text = "(none)"
        ' Runs only after every starter has been settled, so ratings never use a stale starter
        ' name.
        CalcRatings()
    End Sub

End Class
