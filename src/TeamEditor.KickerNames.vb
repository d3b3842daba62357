' Keeps the starter-slot controls on the team form in step with the roster name boxes while names
' are being typed. Each name box's TextChanged handler first hands the shared namePrev value, the
' edited box and the slot controls it affects to FollowRename. It then tests each of those slots
' against every name box of the pool that slot draws from, and resets any slot whose text matches
' none of them to "(none)". Each handler calls CalcRatings last, so ratings are recomputed from
' the slots as they stand after both steps. Defensive-line slots draw on six DL names, kicking
' slots on five K names, and return slots on the RB, WR, DB and KR names together.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles edits to the sixth defensive-line name. The four DL starter slots may hold only a
    ''' name currently shown in DL1name through DL6name.
    ''' </summary>
    Private Sub DL6name_TextChanged(sender As Object, e As EventArgs) Handles DL6name.TextChanged
        ' FollowRename runs before the checks below, so the checks see whatever it has written
        ' into the slots. Any slot still pointing at a name no box holds is then cleared.
        FollowRename(namePrev, DL6name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        ' TextChanged fires on every keystroke, so renaming a listed starter moves the slot on
        ' each edit. For example, DLstarter1 shows "Ace" and DL2name is edited from "Ace" to
        ' "Aces". After the "s", the slot shows "Aces".
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then
            ' A slot is reset only when its text differs from all six DL boxes, because one equal
            ' comparison makes the whole And chain False. For example, if DLstarter1 shows "Ray"
            ' and no DL box holds "Ray", it becomes "(none)". If the slot is blank and any DL box
            ' is also blank, that comparison is equal and the slot stays blank.
            DLstarter1.Text = "(none)"
        End If
        ' Each slot is tested on its own, with no check across slots, so two DL slots may keep the
        ' same name.
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then
            DLstarter2.Text = "(none)"
        End If
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then
            DLstarter3.Text = "(none)"
        End If
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then
            DLstarter4.Text = "(none)"
        End If
        ' Called after every slot check, so CalcRatings works from slots that already hold
        ' "(none)" wherever a name dropped out.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' The K1name to K5name handlers share one body and differ only in the box passed to
    ''' FollowRename. The kicking, punting and KOSstarter1 slots all draw from the same five K
    ''' names, so one player can fill all three.
    ''' </summary>
    Private Sub K1name_TextChanged(sender As Object, e As EventArgs) Handles K1name.TextChanged
        ' The three slots passed here are exactly the three tested below. An edit to a K name
        ' never touches the DL or return slots.
        FollowRename(namePrev, K1name, {Kstarter1, Pstarter1, KOSstarter1})
        ' Example: Kstarter1 shows "Di" and K1name to K5name hold "Al", "Bo", "Cy", "Di" and "Ed".
        ' The K4name comparison is False, so the chain is False and "Di" stays. If Kstarter1
        ' showed "Moe" instead, every comparison would be True and it would become "(none)".
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then
            Kstarter1.Text = "(none)"
        End If
        ' The punting slot is tested against the same five K names as the kicking slot.
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then
            Pstarter1.Text = "(none)"
        End If
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then
            KOSstarter1.Text = "(none)"
        End If
        ' Ratings are recomputed only after all three kicking slots have been checked.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same steps as the K1name handler, with K2name handed to FollowRename.
    ''' </summary>
    Private Sub K2name_TextChanged(sender As Object, e As EventArgs) Handles K2name.TextChanged
        FollowRename(namePrev, K2name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then
            Kstarter1.Text = "(none)"
        End If
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then
            Pstarter1.Text = "(none)"
        End If
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then
            KOSstarter1.Text = "(none)"
        End If
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same steps, with K3name handed to FollowRename.
    ''' </summary>
    Private Sub K3name_TextChanged(sender As Object, e As EventArgs) Handles K3name.TextChanged
        FollowRename(namePrev, K3name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then
            Kstarter1.Text = "(none)"
        End If
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then
            Pstarter1.Text = "(none)"
        End If
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then
            KOSstarter1.Text = "(none)"
        End If
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same steps, with K4name handed to FollowRename.
    ''' </summary>
    Private Sub K4name_TextChanged(sender As Object, e As EventArgs) Handles K4name.TextChanged
        FollowRename(namePrev, K4name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then
            Kstarter1.Text = "(none)"
        End If
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then
            Pstarter1.Text = "(none)"
        End If
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then
            KOSstarter1.Text = "(none)"
        End If
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same steps, with K5name handed to FollowRename.
    ''' </summary>
    Private Sub K5name_TextChanged(sender As Object, e As EventArgs) Handles K5name.TextChanged
        FollowRename(namePrev, K5name, {Kstarter1, Pstarter1, KOSstarter1})
        If Kstarter1.Text <> K1name.Text And Kstarter1.Text <> K2name.Text And Kstarter1.Text <> K3name.Text And Kstarter1.Text <> K4name.Text And Kstarter1.Text <> K5name.Text Then
            Kstarter1.Text = "(none)"
        End If
        If Pstarter1.Text <> K1name.Text And Pstarter1.Text <> K2name.Text And Pstarter1.Text <> K3name.Text And Pstarter1.Text <> K4name.Text And Pstarter1.Text <> K5name.Text Then
            Pstarter1.Text = "(none)"
        End If
        If KOSstarter1.Text <> K1name.Text And KOSstarter1.Text <> K2name.Text And KOSstarter1.Text <> K3name.Text And KOSstarter1.Text <> K4name.Text And KOSstarter1.Text <> K5name.Text Then
            KOSstarter1.Text = "(none)"
        End If
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Handles edits to the first returner name. The kick and punt return slots accept any running
    ''' back, receiver, defensive back or returner name, so they are checked against all four
    ''' groups.
    ''' </summary>
    Private Sub KR1name_TextChanged(sender As Object, e As EventArgs) Handles KR1name.TextChanged
        ' The kick return and punt return slots are passed together, so a rename here can affect
        ' all four return slots at once.
        FollowRename(namePrev, KR1name, {KRstarter1, KRstarter2, PRstarter1, PRstarter2})
        ' Example: KRstarter1 holds "Tay", which appears only in WR3name. The WR3name comparison
        ' is False, so the slot keeps "Tay" even though no KR box holds it. A slot is cleared only
        ' when its name is absent from every RB, WR, DB and KR box.
        If KRstarter1.Text <> RB1name.Text And KRstarter1.Text <> RB2name.Text And KRstarter1.Text <> RB3name.Text And KRstarter1.Text <> RB4name.Text And KRstarter1.Text <> RB5name.Text And KRstarter1.Text <> WR1name.Text And KRstarter1.Text <> WR2name.Text And KRstarter1.Text <> WR3name.Text And KRstarter1.Text <> WR4name.Text And KRstarter1.Text <> WR5name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR6name.Text And KRstarter1.Text <> WR7name.Text And KRstarter1.Text <> WR8name.Text And KRstarter1.Text <> DB1name.Text And KRstarter1.Text <> DB2name.Text And KRstarter1.Text <> DB3name.Text And KRstarter1.Text <> DB4name.Text And KRstarter1.Text <> DB5name.Text And KRstarter1.Text <> DB6name.Text And KRstarter1.Text <> KR1name.Text And KRstarter1.Text <> KR2name.Text And KRstarter1.Text <> KR3name.Text And KRstarter1.Text <> KR4name.Text Then
            KRstarter1.Text = "(none)"
        End If
        ' The second kick return slot is checked against the same combined pool, on its own, so it
        ' may repeat the name in KRstarter1.
        If KRstarter2.Text <> RB1name.Text And KRstarter2.Text <> RB2name.Text And KRstarter2.Text <> RB3name.Text And KRstarter2.Text <> RB4name.Text And KRstarter2.Text <> RB5name.Text And KRstarter2.Text <> WR1name.Text And KRstarter2.Text <> WR2name.Text And KRstarter2.Text <> WR3name.Text And KRstarter2.Text <> WR4name.Text And KRstarter2.Text <> WR5name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR6name.Text And KRstarter2.Text <> WR7name.Text And KRstarter2.Text <> WR8name.Text And KRstarter2.Text <> DB1name.Text And KRstarter2.Text <> DB2name.Text And KRstarter2.Text <> DB3name.Text And KRstarter2.Text <> DB4name.Text And KRstarter2.Text <> DB5name.Text And KRstarter2.Text <> DB6name.Text And KRstarter2.Text <> KR1name.Text And KRstarter2.Text <> KR2name.Text And KRstarter2.Text <> KR3name.Text And KRstarter2.Text <> KR4name.Text Then
            KRstarter2.Text = "(none)"
        End If
        ' Punt return slots use the same combined pool as the kick return slots, not a separate
        ' punt-returner list.
        If PRstarter1.Text <> RB1name.Text And PRstarter1.Text <> RB2name.Text And PRstarter1.Text <> RB3name.Text And PRstarter1.Text <> RB4name.Text And PRstarter1.Text <> RB5name.Text And PRstarter1.Text <> WR1name.Text And PRstarter1.Text <> WR2name.Text And PRstarter1.Text <> WR3name.Text And PRstarter1.Text <> WR4name.Text And PRstarter1.Text <> WR5name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR6name.Text And PRstarter1.Text <> WR7name.Text And PRstarter1.Text <> WR8name.Text And PRstarter1.Text <> DB1name.Text And PRstarter1.Text <> DB2name.Text And PRstarter1.Text <> DB3name.Text And PRstarter1.Text <> DB4name.Text And PRstarter1.Text <> DB5name.Text And PRstarter1.Text <> DB6name.Text And PRstarter1.Text <> KR1name.Text And PRstarter1.Text <> KR2name.Text And PRstarter1.Text <> KR3name.Text And PRstarter1.Text <> KR4name.Text Then
            PRstarter1.Text = "(none)"
        End If
        If PRstarter2.Text <> RB1name.Text And PRstarter2.Text <> RB2name.Text And PRstarter2.Text <> RB3name.Text And PRstarter2.Text <> RB4name.Text And PRstarter2.Text <> RB5name.Text And PRstarter2.Text <> WR1name.Text And PRstarter2.Text <> WR2name.Text And PRstarter2.Text <> WR3name.Text And PRstarter2.Text <> WR4name.Text And PRstarter2.Text <> WR5name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR6name.Text And PRstarter2.Text <> WR7name.Text And PRstarter2.Text <> WR8name.Text And PRstarter2.Text <> DB1name.Text And PRstarter2.Text <> DB2name.Text And PRstarter2.Text <> DB3name.Text And PRstarter2.Text <> DB4name.Text And PRstarter2.Text <> DB5name.Text And PRstarter2.Text <> DB6name.Text And PRstarter2.Text <> KR1name.Text And PRstarter2.Text <> KR2name.Text And PRstarter2.Text <> KR3name.Text And PRstarter2.Text <> KR4name.Text Then
            PRstarter2.Text = "(none)"
        End If
        ' Ratings are recomputed once, after all four return slots have been checked.
        CalcRatings()
    End Sub
End Class
