' Keeps the depth-chart slot boxes consistent with the player-name boxes while the user edits
' defensive back and linebacker names. Each handler first calls FollowRename with the shared
' namePrev value, the edited box and the slots it may affect. It then blanks to "(none)" every
' slot whose text no longer equals any eligible name box, and finally recalculates ratings. The
' DB5 and DB6 handlers finish by calling the DB4 handler, so the kick and punt return checks and
' CalcRatings live in one place for all three DB boxes, while the LB handlers touch only the four
' LB slots.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

#Region "Depth chart functionality"

    ''' <summary>
    ''' A name change can leave a depth-chart slot naming a player who is no longer listed, so every
    ''' DB, kick return and punt return slot is checked against the current boxes. A renamed
    ''' player's slot follows the new name first, so it stays picked.
    ''' </summary>
    Private Sub DB4name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DB4name.TextChanged
        ' FollowRename has to run before the checks below, because each check compares whole
        ' texts; if a slot still held the old spelling when the comparisons ran, it would match no
        ' box and be blanked.
        FollowRename(namePrev, DB4name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' A DB slot survives only if its text exactly equals at least one of the six DB boxes;
        ' VB's And evaluates every comparison, and the condition is true only when all six differ.
        ' Example: DBstarter1 holds "X", DB4name changes from "X" to "" and no other DB box reads
        ' "X", so all six tests are true and the slot is reset.
        If DBstarter1.Text <> DB1name.Text And
            DBstarter1.Text <> DB2name.Text And
            DBstarter1.Text <> DB3name.Text And
            DBstarter1.Text <> DB4name.Text And
            DBstarter1.Text <> DB5name.Text And
            DBstarter1.Text <> DB6name.Text Then
            ' "(none)" marks an empty slot; a slot already showing it is simply set to it again
            ' unless some DB box happens to contain that same text.
            DBstarter1.Text = "(none)"
        End If

        ' Same test for the second DB slot, against the same six DB boxes.
        If DBstarter2.Text <> DB1name.Text And
           DBstarter2.Text <> DB2name.Text And
           DBstarter2.Text <> DB3name.Text And
           DBstarter2.Text <> DB4name.Text And
           DBstarter2.Text <> DB5name.Text And
           DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If

        ' Same test for the third DB slot.
        If DBstarter3.Text <> DB1name.Text And
           DBstarter3.Text <> DB2name.Text And
           DBstarter3.Text <> DB3name.Text And
           DBstarter3.Text <> DB4name.Text And
           DBstarter3.Text <> DB5name.Text And
           DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If

        ' Same test for the fourth DB slot; the four DB checks are independent, so two slots
        ' naming the same player are each kept or cleared alone.
        If DBstarter4.Text <> DB1name.Text And
           DBstarter4.Text <> DB2name.Text And
           DBstarter4.Text <> DB3name.Text And
           DBstarter4.Text <> DB4name.Text And
           DBstarter4.Text <> DB5name.Text And
           DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If


        ' Kick returners may come from a wider pool than DB starters: the running back, wide
        ' receiver, DB and KR name boxes, so a slot naming a receiver stays valid even though this
        ' edit touched a DB box.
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
           KRstarter1.Text <> KR4name.Text Then
            ' Reached only when the first kick return slot matches none of those boxes.
            KRstarter1.Text = "(none)"
        End If

        ' The second kick return slot is tested against the same pool as the first.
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
           KRstarter2.Text <> KR4name.Text Then
            ' Cleared on the same terms as the first kick return slot.
            KRstarter2.Text = "(none)"
        End If

        ' Punt return slots use exactly the kick return pool, so a player can stay listed for both
        ' duties.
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
        PRstarter1.Text <> KR4name.Text Then
            ' Reached only when the first punt return slot matches no RB, WR, DB or KR box.
            PRstarter1.Text = "(none)"
        End If

        ' The second punt return slot follows the same rule as the first.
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
        PRstarter2.Text <> KR4name.Text Then
            ' Cleared like the other return slots when its name is found in no eligible box.
            PRstarter2.Text = "(none)"
        End If
        ' Ratings are computed only after every slot has been followed or cleared, so they never
        ' read a stale name.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' This rechecks the four DB starter slots against the six DB boxes, then runs the DB4name
    ''' checks, which also cover the kick and punt return slots, and recalculates ratings.
    ''' </summary>
    Private Sub DB5name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DB5name.TextChanged
        ' Passes DB5name so a slot holding this box's old text can follow the rename before any
        ' comparison runs.
        FollowRename(namePrev, DB5name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' The DB slot checks here match those in the DB4 handler; running them first means the
        ' slots are already settled before that handler is called.
        If DBstarter1.Text <> DB1name.Text And
            DBstarter1.Text <> DB2name.Text And
            DBstarter1.Text <> DB3name.Text And
            DBstarter1.Text <> DB4name.Text And
            DBstarter1.Text <> DB5name.Text And
            DBstarter1.Text <> DB6name.Text Then
            DBstarter1.Text = "(none)"
        End If

        If DBstarter2.Text <> DB1name.Text And
           DBstarter2.Text <> DB2name.Text And
           DBstarter2.Text <> DB3name.Text And
           DBstarter2.Text <> DB4name.Text And
           DBstarter2.Text <> DB5name.Text And
           DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If

        If DBstarter3.Text <> DB1name.Text And
           DBstarter3.Text <> DB2name.Text And
           DBstarter3.Text <> DB3name.Text And
           DBstarter3.Text <> DB4name.Text And
           DBstarter3.Text <> DB5name.Text And
           DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If

        If DBstarter4.Text <> DB1name.Text And
           DBstarter4.Text <> DB2name.Text And
           DBstarter4.Text <> DB3name.Text And
           DBstarter4.Text <> DB4name.Text And
           DBstarter4.Text <> DB5name.Text And
           DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If

        ' Delegates the kick and punt return checks and the ratings update to the DB4 handler;
        ' this handler never calls CalcRatings itself, so ratings are refreshed there, once per
        ' edit.
        DB4name_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Handles edits to the sixth DB box with the same steps as the DB5 handler: follow the rename,
    ''' check the four DB slots, then hand off to the DB4 handler.
    ''' </summary>
    Private Sub DB6name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DB6name.TextChanged
        ' DB6name is passed so slots naming this box's previous text are updated ahead of the
        ' checks.
        FollowRename(namePrev, DB6name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' The first DB slot is kept only while it equals one of the six DB boxes.
        If DBstarter1.Text <> DB1name.Text And
            DBstarter1.Text <> DB2name.Text And
            DBstarter1.Text <> DB3name.Text And
            DBstarter1.Text <> DB4name.Text And
            DBstarter1.Text <> DB5name.Text And
            DBstarter1.Text <> DB6name.Text Then
            DBstarter1.Text = "(none)"
        End If

        ' Second DB slot, same rule.
        If DBstarter2.Text <> DB1name.Text And
           DBstarter2.Text <> DB2name.Text And
           DBstarter2.Text <> DB3name.Text And
           DBstarter2.Text <> DB4name.Text And
           DBstarter2.Text <> DB5name.Text And
           DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If

        ' Third DB slot, same rule.
        If DBstarter3.Text <> DB1name.Text And
           DBstarter3.Text <> DB2name.Text And
           DBstarter3.Text <> DB3name.Text And
           DBstarter3.Text <> DB4name.Text And
           DBstarter3.Text <> DB5name.Text And
           DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If

        ' Fourth DB slot, same rule.
        If DBstarter4.Text <> DB1name.Text And
           DBstarter4.Text <> DB2name.Text And
           DBstarter4.Text <> DB3name.Text And
           DBstarter4.Text <> DB4name.Text And
           DBstarter4.Text <> DB5name.Text And
           DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If
        ' The return-slot checks and CalcRatings are reached only through this call.
        DB4name_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Linebacker edits affect only the four LB slots: only those are passed to FollowRename and
    ''' checked, and the return slots are left alone.
    ''' </summary>
    Private Sub LB1name_TextChanged(sender As System.Object, e As System.EventArgs) Handles LB1name.TextChanged
        ' Runs before the checks so a renamed linebacker's slot already holds the new text when it
        ' is compared.
        FollowRename(namePrev, LB1name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})

        ' Example: LBstarter1 reads "X" and LB1name is edited away from "X"; if FollowRename left
        ' the slot unchanged and none of the six LB boxes still reads "X", every comparison is
        ' true and the slot becomes "(none)".
        If LBstarter1.Text <> LB1name.Text And
            LBstarter1.Text <> LB2name.Text And
            LBstarter1.Text <> LB3name.Text And
            LBstarter1.Text <> LB4name.Text And
            LBstarter1.Text <> LB5name.Text And
            LBstarter1.Text <> LB6name.Text Then
            LBstarter1.Text = "(none)"
        End If

        ' Second LB slot, tested against the same six LB boxes.
        If LBstarter2.Text <> LB1name.Text And
           LBstarter2.Text <> LB2name.Text And
           LBstarter2.Text <> LB3name.Text And
           LBstarter2.Text <> LB4name.Text And
           LBstarter2.Text <> LB5name.Text And
           LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If

        ' Third LB slot, same rule.
        If LBstarter3.Text <> LB1name.Text And
           LBstarter3.Text <> LB2name.Text And
           LBstarter3.Text <> LB3name.Text And
           LBstarter3.Text <> LB4name.Text And
           LBstarter3.Text <> LB5name.Text And
           LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If

        ' Fourth LB slot, same rule.
        If LBstarter4.Text <> LB1name.Text And
           LBstarter4.Text <> LB2name.Text And
           LBstarter4.Text <> LB3name.Text And
           LBstarter4.Text <> LB4name.Text And
           LBstarter4.Text <> LB5name.Text And
           LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' Unlike the DB5 and DB6 handlers, the LB handlers call CalcRatings directly.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same steps as the LB1 handler; only the box given to FollowRename differs.
    ''' </summary>
    Private Sub LB2name_TextChanged(sender As System.Object, e As System.EventArgs) Handles LB2name.TextChanged
        ' LB2name is the box whose previous text the slots may follow.
        FollowRename(namePrev, LB2name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})

        ' The first LB slot survives only if it matches one of the six LB boxes.
        If LBstarter1.Text <> LB1name.Text And
            LBstarter1.Text <> LB2name.Text And
            LBstarter1.Text <> LB3name.Text And
            LBstarter1.Text <> LB4name.Text And
            LBstarter1.Text <> LB5name.Text And
            LBstarter1.Text <> LB6name.Text Then
            LBstarter1.Text = "(none)"
        End If

        ' Second LB slot, same rule.
        If LBstarter2.Text <> LB1name.Text And
           LBstarter2.Text <> LB2name.Text And
           LBstarter2.Text <> LB3name.Text And
           LBstarter2.Text <> LB4name.Text And
           LBstarter2.Text <> LB5name.Text And
           LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If

        ' Third LB slot, same rule.
        If LBstarter3.Text <> LB1name.Text And
           LBstarter3.Text <> LB2name.Text And
           LBstarter3.Text <> LB3name.Text And
           LBstarter3.Text <> LB4name.Text And
           LBstarter3.Text <> LB5name.Text And
           LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If

        ' Fourth LB slot, same rule.
        If LBstarter4.Text <> LB1name.Text And
           LBstarter4.Text <> LB2name.Text And
           LBstarter4.Text <> LB3name.Text And
           LBstarter4.Text <> LB4name.Text And
           LBstarter4.Text <> LB5name.Text And
           LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' Ratings are refreshed once all four LB slots are settled.
        CalcRatings()
    End Sub

#End Region

End Class
