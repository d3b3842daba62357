Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on every keystroke in KR2name. A starter holding the old name follows each
    ''' edit, so the pick is kept.
    ''' </summary>
    Private Sub KR2name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KR2name.TextChanged
        ' FollowRename runs before the checks so that a starter still holding the name from before
        ' the keystroke is moved to the new text first. Otherwise that starter would hold a name
        ' that may now sit in no box, and the check below would clear it. TextChanged also fires
        ' when code sets KR2name.Text, so if the starters were filled before the name boxes, this
        ' handler would clear them.
        FollowRename(namePrev, KR2name, {KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' A starter is kept only if its text equals one of the 23 name boxes: RB1-5, WR1-8, DB1-6
        ' and KR1-4. Empty text matches an empty box, so a blank starter survives while any slot
        ' is blank. Whether case matters depends on the file's Option Compare setting.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            ' "(none)" is the cleared marker. It matches no box unless a player is named "(none)",
            ' so an already cleared starter is just written again.
            KRstarter1.Text = "(none)"
        End If
        ' The second kick return starter goes through the same membership test on its own. Nothing
        ' here stops both starters from naming the same player, because only presence in the pool
        ' is checked, not distinctness. Because And does not short-circuit, every comparison is
        ' evaluated on each keystroke, even after a match has been found.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            ' Suppose KRstarter2 shows "Lee" and no box holds "Lee". Every comparison is then
            ' True, so the whole condition is True and the starter is cleared. If any one box
            ' holds "Lee", that single False makes the condition False and the starter is left
            ' alone.
            KRstarter2.Text = "(none)"
        End If
        ' Punt return starters are checked against the same pool as kick return starters, so any
        ' player in these boxes can hold either job.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            ' Writing a starter never changes a name box, and the four checks read only name boxes
            ' and their own starter. Each check's outcome therefore does not depend on the checks
            ' before it, and their order among themselves does not matter.
            PRstarter1.Text = "(none)"
        End If
        ' The second punt return starter is tested on its own, so it can be cleared while the
        ' first is kept, or the other way round.
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            ' Only this starter's text changes here. The name boxes stay as they are, so the later
            ' comparisons in this handler and in the other handler still see the same pool.
            PRstarter2.Text = "(none)"
        End If
        ' Ratings are recalculated only after all four checks, so they never read a starter that
        ' is about to be cleared.
        Call CalcRatings()
    End Sub


    ''' <summary>
    ''' This has the same body as KR2name_TextChanged. Any change to the roster pool or the cleared
    ''' marker has to be made in both handlers.
    ''' </summary>
    Private Sub KR3name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KR3name.TextChanged
        ' The only difference from KR2name_TextChanged is the edited box passed as the second
        ' argument, so a rename of the third kick returner is followed by the starters that held
        ' its old name.
        FollowRename(namePrev, KR3name, {KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' Suppose KRstarter1 holds "Diaz" and DB2name also holds "Diaz". The DB2name comparison is
        ' False, so the whole condition is False and the starter is kept, even though the edit was
        ' made in KR3name and not in DB2name.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            ' A starter is cleared only when its text matches none of the pool boxes after the
            ' rename has been followed. A typo that briefly matches no box therefore clears a
            ' starter that was not following the edited name.
            KRstarter1.Text = "(none)"
        End If
        ' This check matches the second kick return check in the other handler exactly. If a box
        ' is added to the pool in one place and not the other, the two handlers will disagree
        ' about which starters survive.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            ' Once this starter has been cleared, a later keystroke that restores the original
            ' name does not bring it back. The text stays at the marker until it is set again.
            KRstarter2.Text = "(none)"
        End If
        ' The punt return starters are validated against the same boxes here as well, which keeps
        ' the two handlers' pools identical.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            ' Clearing this starter leaves the second punt return starter untouched. The next
            ' check decides that one separately.
            PRstarter1.Text = "(none)"
        End If
        ' This check runs whatever the result of the previous one, since each of the four checks
        ' stands alone.
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            ' After this assignment every starter matches a pool box or holds the cleared marker.
            PRstarter2.Text = "(none)"
        End If
        ' CalcRatings is called on every keystroke, whether or not any starter changed, so the
        ' ratings always reflect the starters as they stand after the checks.
        Call CalcRatings()
    End Sub

End Class
