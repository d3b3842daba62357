' Keeps the starter boxes consistent whenever the seventh receiver's name box is edited. The
' handler first passes the previous name, the edited box and the nine starter boxes to
' FollowRename. It then compares each starter's text against the roster name boxes and writes
' "(none)" into any starter that matches none of them. Running-back and receiver starters accept
' only RB and WR names, while kick and punt returner starters also accept DB and KR names.
' CalcRatings runs last, once every starter has been settled.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

#Region " Set Starters "

    ''' <summary>
    ''' Runs on every TextChanged of WR7name, so typing "Sam" runs the whole pass three times, for
    ''' "S", "Sa" and "Sam". A starter whose name no longer appears in any box during one of those
    ''' steps is reset at that step.
    ''' </summary>
    Private Sub WR7name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR7name.TextChanged
        ' FollowRename receives namePrev, the edited box and the starter boxes before any check
        ' below. The checks therefore see the starter texts exactly as this call leaves them, so
        ' this call must stay first.
        FollowRename(namePrev, WR7name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        '------------------------- RB Starter Conditions
        If RBstarter1.Text <> RB1name.Text And _
            RBstarter1.Text <> RB2name.Text And _
            RBstarter1.Text <> RB3name.Text And _
            RBstarter1.Text <> RB4name.Text And _
            RBstarter1.Text <> RB5name.Text And _
            RBstarter1.Text <> WR1name.Text And _
            RBstarter1.Text <> WR2name.Text And _
            RBstarter1.Text <> WR3name.Text And _
            RBstarter1.Text <> WR4name.Text And _
            RBstarter1.Text <> WR5name.Text And _
            RBstarter1.Text <> WR6name.Text And _
            RBstarter1.Text <> WR6name.Text And _
            RBstarter1.Text <> WR7name.Text And _
            RBstarter1.Text <> WR8name.Text Then RBstarter1.Text = "(none)"

        ' Each starter is checked on its own, so both running-back starters can be reset in the
        ' same pass. Nothing here compares starters with each other, so two starters holding the
        ' same valid name are both kept.
        If RBstarter2.Text <> RB1name.Text And _
            RBstarter2.Text <> RB2name.Text And _
            RBstarter2.Text <> RB3name.Text And _
            RBstarter2.Text <> RB4name.Text And _
            RBstarter2.Text <> RB5name.Text And _
            RBstarter2.Text <> WR1name.Text And _
            RBstarter2.Text <> WR2name.Text And _
            RBstarter2.Text <> WR3name.Text And _
            RBstarter2.Text <> WR4name.Text And _
            RBstarter2.Text <> WR5name.Text And _
            RBstarter2.Text <> WR6name.Text And _
            RBstarter2.Text <> WR6name.Text And _
            RBstarter2.Text <> WR7name.Text And _
            RBstarter2.Text <> WR8name.Text Then RBstarter2.Text = "(none)"

        '--------------------------WR Starter Conditions
        If WRstarter1.Text <> RB1name.Text And _
            WRstarter1.Text <> RB2name.Text And _
            WRstarter1.Text <> RB3name.Text And _
            WRstarter1.Text <> RB4name.Text And _
            WRstarter1.Text <> RB5name.Text And _
            WRstarter1.Text <> WR1name.Text And _
            WRstarter1.Text <> WR2name.Text And _
            WRstarter1.Text <> WR3name.Text And _
            WRstarter1.Text <> WR4name.Text And _
            WRstarter1.Text <> WR5name.Text And _
            WRstarter1.Text <> WR6name.Text And _
            WRstarter1.Text <> WR6name.Text And _
            WRstarter1.Text <> WR7name.Text And _
            WRstarter1.Text <> WR8name.Text Then Me.WRstarter1.Text = "(none)"

        ' Receiver starters are checked against the same thirteen distinct boxes as running-back
        ' starters: RB1 to RB5 and WR1 to WR8. If WRstarter2 shows "Lee" and only RB3name holds
        ' "Lee", the starter is kept.
        If WRstarter2.Text <> RB1name.Text And _
            WRstarter2.Text <> RB2name.Text And _
            WRstarter2.Text <> RB3name.Text And _
            WRstarter2.Text <> RB4name.Text And _
            WRstarter2.Text <> RB5name.Text And _
            WRstarter2.Text <> WR1name.Text And _
            WRstarter2.Text <> WR2name.Text And _
            WRstarter2.Text <> WR3name.Text And _
            WRstarter2.Text <> WR4name.Text And _
            WRstarter2.Text <> WR5name.Text And _
            WRstarter2.Text <> WR6name.Text And _
            WRstarter2.Text <> WR6name.Text And _
            WRstarter2.Text <> WR7name.Text And _
            WRstarter2.Text <> WR8name.Text Then Me.WRstarter2.Text = "(none)"

        ' VB's And does not short-circuit, so every comparison in the chain is evaluated even
        ' after a match is found; the outcome is unchanged. A starter already showing "(none)"
        ' gets "(none)" written again unless some listed box contains that exact text.
        If WRstarter3.Text <> RB1name.Text And _
            WRstarter3.Text <> RB2name.Text And _
            WRstarter3.Text <> RB3name.Text And _
            WRstarter3.Text <> RB4name.Text And _
            WRstarter3.Text <> RB5name.Text And _
            WRstarter3.Text <> WR1name.Text And _
            WRstarter3.Text <> WR2name.Text And _
            WRstarter3.Text <> WR3name.Text And _
            WRstarter3.Text <> WR4name.Text And _
            WRstarter3.Text <> WR5name.Text And _
            WRstarter3.Text <> WR6name.Text And _
            WRstarter3.Text <> WR6name.Text And _
            WRstarter3.Text <> WR7name.Text And _
            WRstarter3.Text <> WR8name.Text Then Me.WRstarter3.Text = "(none)"

        '------------------------- KR Starter Conditions
        If KRstarter1.Text <> RB1name.Text And _
            KRstarter1.Text <> RB2name.Text And _
            KRstarter1.Text <> RB3name.Text And _
            KRstarter1.Text <> RB4name.Text And _
            KRstarter1.Text <> RB5name.Text And _
            KRstarter1.Text <> WR1name.Text And _
            KRstarter1.Text <> WR2name.Text And _
            KRstarter1.Text <> WR3name.Text And _
            KRstarter1.Text <> WR4name.Text And _
            KRstarter1.Text <> WR5name.Text And _
            KRstarter1.Text <> WR6name.Text And _
            KRstarter1.Text <> WR6name.Text And _
            KRstarter1.Text <> WR7name.Text And _
            KRstarter1.Text <> WR8name.Text And _
             KRstarter1.Text <> DB1name.Text And _
            KRstarter1.Text <> DB2name.Text And _
            KRstarter1.Text <> DB3name.Text And _
            KRstarter1.Text <> DB4name.Text And _
            KRstarter1.Text <> DB5name.Text And _
            KRstarter1.Text <> DB6name.Text And _
            KRstarter1.Text <> KR1name.Text And _
            KRstarter1.Text <> KR2name.Text And _
            KRstarter1.Text <> KR3name.Text And _
            KRstarter1.Text <> KR4name.Text Then KRstarter1.Text = "(none)"
        ' Returner starters accept a wider list: the RB and WR boxes plus DB1 to DB6 and KR1 to
        ' KR4, twenty-three distinct boxes. If KRstarter1 shows "Ray" and only DB2name holds
        ' "Ray", it stays, whereas the same name in a WR starter would be reset to "(none)".
        If KRstarter2.Text <> RB1name.Text And _
            KRstarter2.Text <> RB2name.Text And _
            KRstarter2.Text <> RB3name.Text And _
            KRstarter2.Text <> RB4name.Text And _
            KRstarter2.Text <> RB5name.Text And _
            KRstarter2.Text <> WR1name.Text And _
            KRstarter2.Text <> WR2name.Text And _
            KRstarter2.Text <> WR3name.Text And _
            KRstarter2.Text <> WR4name.Text And _
            KRstarter2.Text <> WR5name.Text And _
            KRstarter2.Text <> WR6name.Text And _
            KRstarter2.Text <> WR6name.Text And _
            KRstarter2.Text <> WR7name.Text And _
            KRstarter2.Text <> WR8name.Text And _
             KRstarter2.Text <> DB1name.Text And _
            KRstarter2.Text <> DB2name.Text And _
            KRstarter2.Text <> DB3name.Text And _
            KRstarter2.Text <> DB4name.Text And _
            KRstarter2.Text <> DB5name.Text And _
            KRstarter2.Text <> DB6name.Text And _
            KRstarter2.Text <> KR1name.Text And _
            KRstarter2.Text <> KR2name.Text And _
            KRstarter2.Text <> KR3name.Text And _
            KRstarter2.Text <> KR4name.Text Then KRstarter2.Text = "(none)"
        '------------------------- PR Starter Conditions
        If PRstarter1.Text <> RB1name.Text And _
            PRstarter1.Text <> RB2name.Text And _
            PRstarter1.Text <> RB3name.Text And _
            PRstarter1.Text <> RB4name.Text And _
            PRstarter1.Text <> RB5name.Text And _
            PRstarter1.Text <> WR1name.Text And _
            PRstarter1.Text <> WR2name.Text And _
            PRstarter1.Text <> WR3name.Text And _
            PRstarter1.Text <> WR4name.Text And _
            PRstarter1.Text <> WR5name.Text And _
            PRstarter1.Text <> WR6name.Text And _
            PRstarter1.Text <> WR6name.Text And _
            PRstarter1.Text <> WR7name.Text And _
            PRstarter1.Text <> WR8name.Text And _
             PRstarter1.Text <> DB1name.Text And _
            PRstarter1.Text <> DB2name.Text And _
            PRstarter1.Text <> DB3name.Text And _
            PRstarter1.Text <> DB4name.Text And _
            PRstarter1.Text <> DB5name.Text And _
            PRstarter1.Text <> DB6name.Text And _
            PRstarter1.Text <> KR1name.Text And _
            PRstarter1.Text <> KR2name.Text And _
            PRstarter1.Text <> KR3name.Text And _
            PRstarter1.Text <> KR4name.Text Then PRstarter1.Text = "(none)"

        ' The punt returner starters use the same list as the kick returners. An empty starter
        ' text survives whenever any listed name box is also empty, because the two empty strings
        ' compare equal.
        If PRstarter2.Text <> RB1name.Text And _
            PRstarter2.Text <> RB2name.Text And _
            PRstarter2.Text <> RB3name.Text And _
            PRstarter2.Text <> RB4name.Text And _
            PRstarter2.Text <> RB5name.Text And _
            PRstarter2.Text <> WR1name.Text And _
            PRstarter2.Text <> WR2name.Text And _
            PRstarter2.Text <> WR3name.Text And _
            PRstarter2.Text <> WR4name.Text And _
            PRstarter2.Text <> WR5name.Text And _
            PRstarter2.Text <> WR6name.Text And _
            PRstarter2.Text <> WR6name.Text And _
            PRstarter2.Text <> WR7name.Text And _
            PRstarter2.Text <> WR8name.Text And _
             PRstarter2.Text <> DB1name.Text And _
            PRstarter2.Text <> DB2name.Text And _
            PRstarter2.Text <> DB3name.Text And _
            PRstarter2.Text <> DB4name.Text And _
            PRstarter2.Text <> DB5name.Text And _
            PRstarter2.Text <> DB6name.Text And _
            PRstarter2.Text <> KR1name.Text And _
            PRstarter2.Text <> KR2name.Text And _
            PRstarter2.Text <> KR3name.Text And _
            PRstarter2.Text <> KR4name.Text Then PRstarter2.Text = "(none)"

        ' Called only after all nine starters have been checked and possibly reset. Any ratings
        ' work done here therefore sees the final starter texts and never a starter that is about
        ' to be cleared.
        CalcRatings()

    End Sub


#End Region


End Class
