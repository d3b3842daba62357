' Keeps the starter labels for the offensive line, defensive backs and kick and punt returners
' consistent with the roster name boxes as the user types. Each handler first calls FollowRename
' with namePrev, the edited box and the starter labels that box can affect. It then tests every
' one of those starters against all the name boxes its position draws from, and resets any
' unmatched label to "(none)". CalcRatings is called only after that.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in this box. An offensive-line starter survives only if its label
    ''' text exactly equals one of the eight OL name boxes. Starters are matched by text, not by
    ''' slot; a starter showing this box's old name follows the edit first, while emptying the box
    ''' can clear that starter, and typing the name back does not restore it.
    ''' </summary>
    Private Sub OL7name_TextChanged(sender As Object, e As EventArgs) Handles OL7name.TextChanged
        ' FollowRename runs before the checks below so that any relabelling it does is what they
        ' compare. If the checks ran first, a starter still holding text that no box now contains
        ' would fail every comparison and be reset before FollowRename saw it.
        FollowRename(namePrev, OL7name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' Each chain uses And, so the label is kept if any one of the eight OL boxes holds exactly
        ' its text. Example: OLstarter1 reads "Lee" and OL4name reads "Lee". The comparison with
        ' OL4name is False, so the whole chain is False, and the label stays even though OL7name
        ' was the box edited.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        ' Starters are matched by text alone. If two OL boxes hold the same name, a starter with
        ' that name survives while either box still holds it, and nothing here stops two starters
        ' from showing the same text.
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        ' A label already reading "(none)" fails every comparison unless some OL box itself
        ' contains "(none)", so it is just reassigned the same text.
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"
        ' CalcRatings comes last so it reads the starter labels only after every unmatched one has
        ' been reset.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same steps as the OL7name handler, with only the box passed to FollowRename differing. Any
    ''' change to which OL boxes a starter may match has to be made in both handlers.
    ''' </summary>
    Private Sub OL8name_TextChanged(sender As Object, e As EventArgs) Handles OL8name.TextChanged
        FollowRename(namePrev, OL8name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Defensive backs are also eligible returners. So the labels passed to FollowRename and
    ''' rechecked here include the two kick and two punt returner starters as well as the four DB
    ''' starters.
    ''' </summary>
    Private Sub DB1name_TextChanged(sender As Object, e As EventArgs) Handles DB1name.TextChanged
        FollowRename(namePrev, DB1name, {DBstarter1, DBstarter2, DBstarter3, DBstarter4, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' DB starters are matched against the six DB boxes only, so a DB starter whose text
        ' appears only in a receiver or returner box is cleared.
        If DBstarter1.Text <> DB1name.Text And DBstarter1.Text <> DB2name.Text And DBstarter1.Text <> DB3name.Text And DBstarter1.Text <> DB4name.Text And DBstarter1.Text <> DB5name.Text And DBstarter1.Text <> DB6name.Text Then DBstarter1.Text = "(none)"
        If DBstarter2.Text <> DB1name.Text And DBstarter2.Text <> DB2name.Text And DBstarter2.Text <> DB3name.Text And DBstarter2.Text <> DB4name.Text And DBstarter2.Text <> DB5name.Text And DBstarter2.Text <> DB6name.Text Then DBstarter2.Text = "(none)"
        If DBstarter3.Text <> DB1name.Text And DBstarter3.Text <> DB2name.Text And DBstarter3.Text <> DB3name.Text And DBstarter3.Text <> DB4name.Text And DBstarter3.Text <> DB5name.Text And DBstarter3.Text <> DB6name.Text Then DBstarter3.Text = "(none)"
        If DBstarter4.Text <> DB1name.Text And DBstarter4.Text <> DB2name.Text And DBstarter4.Text <> DB3name.Text And DBstarter4.Text <> DB4name.Text And DBstarter4.Text <> DB5name.Text And DBstarter4.Text <> DB6name.Text Then DBstarter4.Text = "(none)"
        ' Returner starters draw from a wider pool: RB1 to RB5, WR1 to WR8, DB1 to DB6 and KR1 to
        ' KR4. A kick returner named the same as a receiver therefore survives this DB edit even
        ' when no DB box holds that name.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then KRstarter1.Text = "(none)"
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then KRstarter2.Text = "(none)"
        ' Punt returners are checked against the same pool as kick returners, so one name can stay
        ' on both a KR and a PR label.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then PRstarter1.Text = "(none)"
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then PRstarter2.Text = "(none)"
        ' As in the OL handlers, ratings are recalculated only once all eight affected labels are
        ' settled.
        CalcRatings()
    End Sub
End Class
