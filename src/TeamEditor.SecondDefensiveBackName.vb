' Keeps the lineup slots in step with edits to the DB2name box. On each change it passes the
' previous name, the box and eight slot controls to FollowRename. It then resets any
' defensive-back slot that matches none of the six DB name boxes, and any returner slot that
' matches no name in the returner pool, to "(none)". It calls CalcRatings last, after every slot
' has been checked.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in DB2name, so a half-typed rename already moves the slot. For
    ''' example, deleting one letter turns "Smith" into "Smit", and a starter "Smith" becomes
    ''' "Smit". Typing the letter back makes it "Smith" again.
    ''' </summary>
    Private Sub DB2name_TextChanged(sender As Object, e As EventArgs) Handles DB2name.TextChanged
        ' FollowRename receives namePrev, this box and every slot that can hold this player: four
        ' DB, two kick-return and two punt-return slots. It runs before the checks below, so they
        ' compare against whatever it leaves in the slots. namePrev is not declared in this
        ' method, so its value comes from outside it.
        FollowRename(namePrev, DB2name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' A DB slot survives only if its text exactly equals one of DB1name–DB6name. And evaluates
        ' every comparison without short-circuiting. For example, DB2name is cleared from "Smith"
        ' to "" and no other DB box holds "Smith", so DBstarter1 "Smith" becomes "(none)". If
        ' DB5name also reads "Smith", the slot is kept.
        If DBstarter1.Text <> DB1name.Text And DBstarter1.Text <> DB2name.Text And DBstarter1.Text <> DB3name.Text And DBstarter1.Text <> DB4name.Text And DBstarter1.Text <> DB5name.Text And DBstarter1.Text <> DB6name.Text Then
            DBstarter1.Text = "(none)"
        End If
        ' Each slot is tested on its own, so two DB slots holding the same name both survive while
        ' that name is in any DB box.
        If DBstarter2.Text <> DB1name.Text And DBstarter2.Text <> DB2name.Text And DBstarter2.Text <> DB3name.Text And DBstarter2.Text <> DB4name.Text And DBstarter2.Text <> DB5name.Text And DBstarter2.Text <> DB6name.Text Then
            DBstarter2.Text = "(none)"
        End If
        ' A slot that already reads "(none)" is set to the same text again, unless some DB box
        ' literally contains "(none)".
        If DBstarter3.Text <> DB1name.Text And DBstarter3.Text <> DB2name.Text And DBstarter3.Text <> DB3name.Text And DBstarter3.Text <> DB4name.Text And DBstarter3.Text <> DB5name.Text And DBstarter3.Text <> DB6name.Text Then
            DBstarter3.Text = "(none)"
        End If
        ' Last DB slot. These four checks look only at DB boxes, unlike the returner checks below.
        If DBstarter4.Text <> DB1name.Text And DBstarter4.Text <> DB2name.Text And DBstarter4.Text <> DB3name.Text And DBstarter4.Text <> DB4name.Text And DBstarter4.Text <> DB5name.Text And DBstarter4.Text <> DB6name.Text Then
            DBstarter4.Text = "(none)"
        End If
        ' Returner slots accept any RB1–RB5, WR1–WR8, DB1–DB6 or KR1–KR4 name. So emptying a
        ' defensive back's box also clears a returner who was that player, while a returner listed
        ' elsewhere is kept.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If
        ' The second kick-return slot is tested against the same pool as the first.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If
        ' Punt-return slots share the kick-return pool. For example, DB2name is renamed to "Jones"
        ' while WR3name is also "Jones", so a PRstarter1 showing "Jones" is kept.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If
        ' The last slot check. No slot is touched after this line except through CalcRatings.
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If
        ' Called after every slot has been settled, so CalcRatings reads the reset values and not
        ' a name that is no longer in any box.
        CalcRatings()
    End Sub
End Class
