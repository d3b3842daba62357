' Keeps the form's two kick-return and two punt-return starter selections consistent when the
' fourth returner's name is edited, and opens a web page from a link label. The text-change
' handler first passes the previous name, the edited box and the four starter controls to
' FollowRename. It then checks each starter against every running back, receiver, defensive back
' and returner name box, and resets to "(none)" any starter whose text matches none of them.
' CalcRatings runs only after all four checks. The steps share the name text boxes, the starter
' controls and the namePrev field.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    Private Sub KR4name_TextChanged(sender As System.Object, e As System.EventArgs) Handles KR4name.TextChanged
        ' This call runs before the checks below, so each starter is judged by whatever text it
        ' holds once the call returns.
        FollowRename(namePrev, KR4name, {KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' The condition holds only when the starter's text differs from every name box listed. For
        ' example, if KRstarter1 shows "Smith" and no box holds "Smith" after the edit, the slot
        ' is cleared. An empty starter is kept while any name box is empty, since "" then matches.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            ' "(none)" marks an open slot, and it is written again on each edit while no name box
            ' holds that text.
            KRstarter1.Text = "(none)"
        End If
        ' This is the same test for the second kick-return slot, which draws on the same pool of
        ' names.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If
        ' The punt-return slots use the same pool as the kick slots, so any running back,
        ' receiver, defensive back or returner can fill them.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If
        ' This is the same test for the second punt-return slot.
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If
        ' Ratings are recomputed last so they reflect any slots cleared above.
        CalcRatings()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the web address to the operating system's default handler.
        System.Diagnostics.Process.Start("https://www.weatherbase.com")
    End Sub
End Class
