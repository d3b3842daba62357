' Keeps two groups of four starter slots in step with the name boxes they pick from, and refreshes
' the ratings after each edit. Each name box's TextChanged handler first passes the edit to
' FollowRename, then checks every slot of its group against all six name boxes of that group,
' resets to "(none)" any slot whose name no box holds, and finally calls CalcRatings. LB slots are
' checked only against LB boxes and DL slots only against DL boxes, so the groups never affect
' each other. All handlers pass the shared namePrev field to FollowRename but never assign it.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to LB3name, including each keystroke and any assignment to its Text
    ''' from code, so the whole check and the rating recalculation repeat that often.
    ''' </summary>
    Private Sub LB3name_TextChanged(sender As System.Object, e As System.EventArgs) Handles LB3name.TextChanged
        ' This has to come before the checks below: the slot can only keep a renamed player if it
        ' has already taken the new name, because once LB3name changes from "Smith" to "Smyth" no
        ' box holds "Smith" any more and a slot still showing it would be reset.
        FollowRename(namePrev, LB3name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        ' All four slots are checked, not only one tied to LB3name, because any slot may hold any
        ' of the six names. A slot is reset only when its text differs from every box, so if two
        ' boxes hold the same name the slot survives while either of them keeps it. VB's And
        ' evaluates all six comparisons, which have no side effects here.
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then
            ' The check runs on every keystroke. If LBstarter2 shows "Jones" and LB2name is
            ' edited to "Jone", the slot has already followed to "Jone" and is kept. A slot is
            ' reset here only when no box holds its name any more, as when its box is emptied.
            LBstarter1.Text = "(none)"
        End If
        ' A slot already showing "(none)" matches no box unless a box itself holds that text, so
        ' it is simply assigned "(none)" again.
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If
        ' The comparison is a plain string comparison governed by the project's Option Compare
        ' setting; under the default binary mode, "jones" typed in a box does not keep a slot
        ' showing "Jones".
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' Called only after all four slots are settled, so the ratings are computed from the final
        ' slot contents rather than from a name that is about to be reset.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same sequence as the LB3name handler, applied when LB4name changes; an edit here can reset
    ''' any of the four LB slots.
    ''' </summary>
    Private Sub LB4name_TextChanged(sender As System.Object, e As System.EventArgs) Handles LB4name.TextChanged
        ' The same shared namePrev and the same four-slot array are passed as in the other LB
        ' handlers, so only the box argument differs between them.
        FollowRename(namePrev, LB4name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        ' If LB4name is cleared to an empty string, a slot that held its old name is reset unless
        ' another LB box still holds that name. A slot whose own text is empty is kept, because
        ' the empty box now matches it.
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then
            LBstarter1.Text = "(none)"
        End If
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' Recalculated after every LB4name edit, even when no slot changed.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same sequence for LB5name; the six-box test is identical in every LB handler, whichever box
    ''' was edited.
    ''' </summary>
    Private Sub LB5name_TextChanged(sender As System.Object, e As System.EventArgs) Handles LB5name.TextChanged
        FollowRename(namePrev, LB5name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        ' Example: boxes LB1name to LB6name hold "A" to "F" and LBstarter1 shows "C"; editing
        ' LB5name leaves LBstarter1 alone because LB3name still holds "C".
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then
            LBstarter1.Text = "(none)"
        End If
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' Runs once per keystroke, after the slots have been updated.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same sequence for LB6name, the last of the six boxes every LB slot is compared against.
    ''' </summary>
    Private Sub LB6name_TextChanged(sender As System.Object, e As System.EventArgs) Handles LB6name.TextChanged
        ' Only the LB slot array is passed, so a rename in an LB box never reaches a DL slot.
        FollowRename(namePrev, LB6name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then
            LBstarter1.Text = "(none)"
        End If
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then
            LBstarter2.Text = "(none)"
        End If
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then
            LBstarter3.Text = "(none)"
        End If
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then
            LBstarter4.Text = "(none)"
        End If
        ' Ratings reflect the LB slots as left by the checks above.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' The DL group repeats the LB logic with its own six name boxes and four starter slots.
    ''' </summary>
    Private Sub DL1name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DL1name.TextChanged
        ' Passes the four DL slots, keeping the rename inside the DL group.
        FollowRename(namePrev, DL1name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        ' DL slots are compared only with DL1name to DL6name: a DL slot showing "Lee" is reset
        ' even if an LB box holds "Lee", as long as no DL box does.
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then
            DLstarter1.Text = "(none)"
        End If
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then
            DLstarter2.Text = "(none)"
        End If
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then
            DLstarter3.Text = "(none)"
        End If
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then
            DLstarter4.Text = "(none)"
        End If
        ' Called after the DL slots are settled, just as in the LB handlers.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same sequence for DL2name; editing it can reset any of the four DL slots.
    ''' </summary>
    Private Sub DL2name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DL2name.TextChanged
        FollowRename(namePrev, DL2name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then
            DLstarter1.Text = "(none)"
        End If
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then
            DLstarter2.Text = "(none)"
        End If
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then
            DLstarter3.Text = "(none)"
        End If
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then
            DLstarter4.Text = "(none)"
        End If
        ' Recalculated after each DL2name change.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same sequence for DL3name.
    ''' </summary>
    Private Sub DL3name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DL3name.TextChanged
        FollowRename(namePrev, DL3name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then
            DLstarter1.Text = "(none)"
        End If
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then
            DLstarter2.Text = "(none)"
        End If
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then
            DLstarter3.Text = "(none)"
        End If
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then
            DLstarter4.Text = "(none)"
        End If
        ' Called whether or not any slot was reset.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same sequence for DL4name.
    ''' </summary>
    Private Sub DL4name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DL4name.TextChanged
        FollowRename(namePrev, DL4name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then
            DLstarter1.Text = "(none)"
        End If
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then
            DLstarter2.Text = "(none)"
        End If
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then
            DLstarter3.Text = "(none)"
        End If
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then
            DLstarter4.Text = "(none)"
        End If
        ' Ratings use the DL slots after any resets above.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same sequence for DL5name; as in every handler, FollowRename runs before the checks.
    ''' </summary>
    Private Sub DL5name_TextChanged(sender As System.Object, e As System.EventArgs) Handles DL5name.TextChanged
        FollowRename(namePrev, DL5name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then
            DLstarter1.Text = "(none)"
        End If
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then
            DLstarter2.Text = "(none)"
        End If
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then
            DLstarter3.Text = "(none)"
        End If
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then
            ' If two DL slots show the same name and no DL box holds it, both are reset to
            ' "(none)" in this one pass.
            DLstarter4.Text = "(none)"
        End If
        ' Final step of the DL5name handler, after all four DL slots are checked.
        CalcRatings()
    End Sub

End Class
