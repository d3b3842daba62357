' Keeps the starter slots in step with the roster name boxes while the WR1name box is being
' edited. Each keystroke runs three steps in a fixed order. First, the starter slots that held the
' old name follow the edit, with namePrev as the shared record of earlier text. Next, any slot
' whose text no longer equals an eligible roster name is reset to "(none)". Last, ratings are
' recalculated. The rename step must run before the checks, or a starter still holding the old
' text would be found on no box and cleared.
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ' Each roster name box's text before its last change, kept for FollowRename.
    Private namePrev As New Dictionary(Of TextBox, String)

    ''' <summary>
    ''' Runs on every keystroke in WR1name. If WR1 is "Smith" and is a starter, deleting one letter
    ''' leaves "Smit", so each slot holding "Smith" follows the edit and becomes "Smit". Typing the
    ''' "h" back makes those slots read "Smith" again.
    ''' </summary>
    Private Sub WR1name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WR1name.TextChanged
        ' FollowRename receives the shared namePrev map along with WR1name and the nine starter
        ' slots that may hold its old text. Without this call, a slot reading "Smith" would be
        ' checked below against a box now reading "Smit" and reset to "(none)".
        FollowRename(namePrev, WR1name, {RBstarter1, RBstarter2, WRstarter1, WRstarter2, WRstarter3, KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' An RB slot is kept only if its text exactly equals one of RB1name to RB5name or WR1name
        ' to WR8name. The DB and KR boxes do not count here. Example: RBstarter1 reading "Lee"
        ' survives if WR3name reads "Lee", but is cleared if "Lee" is found only in DB2name.
        If RBstarter1.Text <> RB1name.Text And RBstarter1.Text <> RB2name.Text And RBstarter1.Text <> RB3name.Text And RBstarter1.Text <> RB4name.Text And RBstarter1.Text <> RB5name.Text And RBstarter1.Text <> WR1name.Text And RBstarter1.Text <> WR2name.Text And RBstarter1.Text <> WR3name.Text And RBstarter1.Text <> WR4name.Text And RBstarter1.Text <> WR5name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR6name.Text And RBstarter1.Text <> WR7name.Text And RBstarter1.Text <> WR8name.Text Then
            ' A slot that already reads "(none)" also fails every comparison unless some box reads
            ' "(none)", so it is simply written with the same text again.
            RBstarter1.Text = "(none)"
        End If
        ' The second RB slot uses the same RB and WR boxes as the first, so both RB slots accept
        ' the same set of names.
        If RBstarter2.Text <> RB1name.Text And RBstarter2.Text <> RB2name.Text And RBstarter2.Text <> RB3name.Text And RBstarter2.Text <> RB4name.Text And RBstarter2.Text <> RB5name.Text And RBstarter2.Text <> WR1name.Text And RBstarter2.Text <> WR2name.Text And RBstarter2.Text <> WR3name.Text And RBstarter2.Text <> WR4name.Text And RBstarter2.Text <> WR5name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR6name.Text And RBstarter2.Text <> WR7name.Text And RBstarter2.Text <> WR8name.Text Then
            RBstarter2.Text = "(none)"
        End If
        ' WR slots use exactly the RB-slot list, so a name typed in an RB box is a valid WR
        ' starter and vice versa.
        If WRstarter1.Text <> RB1name.Text And WRstarter1.Text <> RB2name.Text And WRstarter1.Text <> RB3name.Text And WRstarter1.Text <> RB4name.Text And WRstarter1.Text <> RB5name.Text And WRstarter1.Text <> WR1name.Text And WRstarter1.Text <> WR2name.Text And WRstarter1.Text <> WR3name.Text And WRstarter1.Text <> WR4name.Text And WRstarter1.Text <> WR5name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR6name.Text And WRstarter1.Text <> WR7name.Text And WRstarter1.Text <> WR8name.Text Then
            WRstarter1.Text = "(none)"
        End If
        ' Same RB and WR list as WRstarter1; a name typed in a DB or KR box is cleared from this
        ' slot.
        If WRstarter2.Text <> RB1name.Text And WRstarter2.Text <> RB2name.Text And WRstarter2.Text <> RB3name.Text And WRstarter2.Text <> RB4name.Text And WRstarter2.Text <> RB5name.Text And WRstarter2.Text <> WR1name.Text And WRstarter2.Text <> WR2name.Text And WRstarter2.Text <> WR3name.Text And WRstarter2.Text <> WR4name.Text And WRstarter2.Text <> WR5name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR6name.Text And WRstarter2.Text <> WR7name.Text And WRstarter2.Text <> WR8name.Text Then
            WRstarter2.Text = "(none)"
        End If
        ' The third WR slot is checked against the same boxes, so all three WR slots follow one
        ' rule.
        If WRstarter3.Text <> RB1name.Text And WRstarter3.Text <> RB2name.Text And WRstarter3.Text <> RB3name.Text And WRstarter3.Text <> RB4name.Text And WRstarter3.Text <> RB5name.Text And WRstarter3.Text <> WR1name.Text And WRstarter3.Text <> WR2name.Text And WRstarter3.Text <> WR3name.Text And WRstarter3.Text <> WR4name.Text And WRstarter3.Text <> WR5name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR6name.Text And WRstarter3.Text <> WR7name.Text And WRstarter3.Text <> WR8name.Text Then
            WRstarter3.Text = "(none)"
        End If
        ' KR slots accept a wider pool: besides the RB and WR boxes, DB1name to DB6name and
        ' KR1name to KR4name count. So "Jones" typed only in DB2name keeps KRstarter1 reading
        ' "Jones", while the same text in an RB slot would be cleared above.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If
        ' The second KR slot uses the same wider pool as KRstarter1, so the two KR slots accept
        ' the same names.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If
        ' PR slots share the KR pool exactly, RB, WR, DB and KR boxes together, so any name valid
        ' for a KR slot is valid here.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If
        ' The second PR slot has the same list as PRstarter1; it is the last slot corrected before
        ' ratings are recalculated.
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If
        ' This call comes only after every slot has been renamed and checked, so CalcRatings reads
        ' the final starter text rather than a half-updated lineup.
        CalcRatings()
    End Sub
End Class
