' Keeps the defensive line and special-teams starter slots in step with the roster name boxes
' while names are being edited. Every handler runs three steps in a fixed order. First,
' FollowRename, given the shared namePrev field, lets slots that showed the edited box's old name
' take the new one. Second, each slot in the handler's group whose text equals none of the boxes
' in its pool is set to "(none)". Third, CalcRatings runs. DL slots draw from DL1name to DL6name,
' the K, P and KOS slots from K1name to K5name, and the KR and PR slots from the RB, WR, DB and KR
' name boxes.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on every keystroke in DL6name, and also whenever code sets its Text. Each DL
    ''' starter matching none of DL1name to DL6name is cleared. A slot showing this box's old name
    ''' follows each changed character first, so renaming a starter's player keeps his slot.
    ''' </summary>
    Private Sub DL6name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DL6name.TextChanged
        ' Only the four DL slots are handed over, so editing a DL name never moves a kicking or
        ' return slot here; the follow step must precede the checks or a slot still holding the
        ' old name would fail to match and be cleared.
        FollowRename(namePrev, DL6name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        ' VB's And does not short-circuit, so all six comparisons are evaluated, and the slot is
        ' kept if it equals any one box. Example: DL3name reads "Jones" and DLstarter1 reads
        ' "Jones", so that comparison is False, the whole condition is False and the slot stays.
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then DLstarter1.Text = "(none)"
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then DLstarter2.Text = "(none)"
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then DLstarter3.Text = "(none)"
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then DLstarter4.Text = "(none)"
        ' Called only after every DL slot has been kept or reset, so it works from the final slot
        ' texts for this keystroke.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' The five K handlers differ only in the box handed to FollowRename; each checks the same
    ''' three slots against the whole K1name to K5name pool, so a change to one of them belongs in
    ''' all five.
    ''' </summary>
    Private Sub K1name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K1name.TextChanged
        ' Example: K1name and Pstarter1 both read "Smith", and deleting the last letter leaves
        ' K1name as "Smit". If Pstarter1 still read "Smith", the check below would find no match
        ' among K1name to K5name and reset it to "(none)"; following the rename first keeps the
        ' punter slot on this player.
        FollowRename(namePrev, K1name, {Kstarter1, Pstarter1, KOSstarter1})
        ' Each of the three slots is tested on its own against the same pool, so one kicker may
        ' fill Kstarter1, Pstarter1 and KOSstarter1 at once; nothing here keeps them distinct.
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then Kstarter1.Text = "(none)"
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then Pstarter1.Text = "(none)"
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then KOSstarter1.Text = "(none)"
        CalcRatings()
    End Sub

    Private Sub K2name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K2name.TextChanged
        FollowRename(namePrev, K2name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then Kstarter1.Text = "(none)"
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then Pstarter1.Text = "(none)"
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then KOSstarter1.Text = "(none)"
        CalcRatings()
    End Sub

    Private Sub K3name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K3name.TextChanged
        FollowRename(namePrev, K3name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then Kstarter1.Text = "(none)"
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then Pstarter1.Text = "(none)"
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then KOSstarter1.Text = "(none)"
        CalcRatings()
    End Sub

    Private Sub K4name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K4name.TextChanged
        FollowRename(namePrev, K4name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then Kstarter1.Text = "(none)"
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then Pstarter1.Text = "(none)"
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then KOSstarter1.Text = "(none)"
        CalcRatings()
    End Sub

    Private Sub K5name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K5name.TextChanged
        FollowRename(namePrev, K5name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then Kstarter1.Text = "(none)"
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then Pstarter1.Text = "(none)"
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then KOSstarter1.Text = "(none)"
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Return slots are not tied to a single position group: a KR or PR starter survives as long as
    ''' its text equals any RB, WR, DB or KR name box, so a back or receiver can return kicks
    ''' without being listed among KR1name to KR4name.
    ''' </summary>
    Private Sub KR1name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KR1name.TextChanged
        ' Only the two KR and two PR slots are handed over; offensive and defensive starter slots
        ' are left to their own handlers.
        FollowRename(namePrev, KR1name, {KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' A slot already showing "(none)" goes through the same chain and, when no name box holds
        ' that text, is simply set to "(none)" again, so the check is harmless for empty slots.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then KRstarter1.Text = "(none)"
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then KRstarter2.Text = "(none)"
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then PRstarter1.Text = "(none)"
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then PRstarter2.Text = "(none)"
        ' Ratings are recomputed once per change, after all four return slots are settled.
        CalcRatings()
    End Sub

End Class
