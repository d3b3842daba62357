' Keeps the team form's starter slots in line with the roster name boxes while the fourth running
' back's name is being edited. On each keystroke it first passes the previous name, the edited box
' and nine slot controls to FollowRename. It then checks every slot against the name boxes that
' its position may draw from, and resets any slot that matches none of them to "(none)". The
' running back and receiver slots are checked against the RB and WR boxes only, while the kick and
' punt return slots also accept the DB and KR boxes. CalcRatings runs last, once all slot texts
' are settled.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in RB4name. If RB4name holds "Smith" and a slot shows "Smith",
    ''' deleting the "h" leaves "Smit", and that slot follows to "Smit" at once. Retyping the "h"
    ''' makes it "Smith" again.
    ''' </summary>
    Private Sub RB4name_TextChanged(sender As Object, e As EventArgs) Handles RB4name.TextChanged
        ' The rename is followed before any check below. A slot that has already been moved to the
        ' new text equals RB4name.Text and passes its check, while a slot left on the old text
        ' would match no box and be cleared.
        FollowRename(namePrev, RB4name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' A slot survives only if its text equals at least one RB or WR name box. The comparisons
        ' are joined with And, so a single match makes the whole condition False. Example: if the
        ' boxes hold "Smit" and "Jones" and the slot shows "Smith", every comparison is True and
        ' the slot becomes "(none)".
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then
            ' A slot that already shows "(none)" is simply assigned the same text again, unless
            ' some name box itself holds "(none)".
            RBstarter1.Text = "(none)"
        End If
        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then
            RBstarter2.Text = "(none)"
        End If
        ' The three WR slots use the same RB-and-WR pool as the RB slots, so a running back can
        ' fill a receiver slot and a receiver can fill a running back slot.
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then
            WRstarter1.Text = "(none)"
        End If
        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then
            WRstarter2.Text = "(none)"
        End If
        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then
            WRstarter3.Text = "(none)"
        End If
        ' Return slots draw from a wider pool. Besides the RB and WR boxes, DB1 through DB6 and
        ' KR1 through KR4 also count as matches, so a defensive back named in a DB box keeps a KR
        ' slot that shows his name.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If

        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If

        ' Punt return slots use exactly the same pool as the kick return slots, and no separate PR
        ' name box is consulted.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If

        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If

        ' Ratings are recalculated only after every slot has been followed and checked, so
        ' CalcRatings sees the final slot texts produced by this keystroke.
        CalcRatings()
    End Sub

End Class
