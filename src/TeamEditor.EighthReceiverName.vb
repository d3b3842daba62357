' Keeps the depth-chart starter slots in step with the roster name boxes while names are being
' edited. Each TextChanged handler runs in a fixed order. First, FollowRename uses the shared
' namePrev field to carry any starter showing the box's previous name over to its new text. Next,
' every starter in the handler's group whose text now matches no eligible name box is reset to
' "(none)". Last, CalcRatings runs, so the ratings reflect the corrected lineup. Eligibility
' depends on the slot: back and receiver starters draw from the RB and WR boxes, returners also
' from the DB and KR boxes, and line starters only from the OL boxes.
Imports System.IO.Ports
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to WR8name.Text, whether from a keystroke or from code setting the
    ''' text. The starter checks compare against the current contents of every box, so partial text
    ''' counts. Before that, FollowRename moves a starter showing the old name along with each
    ''' keystroke, so retyping "Smith" as "Smyth" keeps the renamed player in his slot.
    ''' </summary>
    Private Sub WR8name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR8name.TextChanged
        ' This must run before the checks below. If a starter still showed the old name when they
        ' ran, no box would match it any more, and it would be blanked to (none) instead of
        ' following the rename.
        FollowRename(namePrev, WR8name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})

        ' VB's And evaluates every comparison instead of stopping at the first match, so the
        ' condition is simply whether the starter's text equals none of the listed boxes. Example:
        ' WR8name changes from "Lee" to "Le" while RBstarter1 still reads "Lee" and no other box
        ' holds "Lee". Every test is then true, so RBstarter1 becomes (none).
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then RBstarter1.Text = "(none)"
        ' Nothing stops two slots from holding the same name. Both back slots can show one player,
        ' and each passes its own check.
        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then RBstarter2.Text = "(none)"

        ' Receiver slots draw on the same pool as the back slots, RB1 to RB5 and WR1 to WR8. A
        ' back can therefore start at receiver, and a receiver at back.
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then WRstarter1.Text = "(none)"
        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then WRstarter2.Text = "(none)"
        ' The comparison uses the raw text with no trimming. An empty starter therefore passes
        ' whenever some name box is also empty.
        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then WRstarter3.Text = "(none)"

        ' Kick returners may be any back, receiver, defensive back or KR box name. A starter
        ' already reading (none) is just set to (none) again, unless some box holds that exact
        ' text.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then KRstarter1.Text = "(none)"
        ' Case sensitivity of these <> tests follows the Option Compare setting in effect, which
        ' is Binary by default.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then KRstarter2.Text = "(none)"

        ' Punt returners are checked against the same wider pool as kick returners.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then PRstarter1.Text = "(none)"
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then PRstarter2.Text = "(none)"

        ' This runs after all the resets, so the ratings are computed from the final starters. It
        ' runs on every text change, even when no starter was altered.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Offensive line counterpart of the handler above, wired to OL1name. Its pool is OL1 to OL8
    ''' only, so no back or receiver name can fill a line slot.
    ''' </summary>
    Private Sub OL1name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL1name.TextChanged
        ' This passes the same namePrev field as the receiver handler, so that field is state
        ' shared by several name boxes rather than owned by one.
        FollowRename(namePrev, OL1name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' Each of the five line slots is kept only while its text equals one of the eight OL
        ' boxes. Two slots showing the same lineman are both kept.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"

        ' Ratings are recomputed once the line slots have settled, in the same order as the
        ' receiver handler.
        CalcRatings()
    End Sub

End Class
