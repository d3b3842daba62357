' Keeps the four linebacker starter slots and the four defensive-line starter slots in line with
' the player name boxes while names are being edited. Each name box's TextChanged handler runs the
' same three steps in a fixed order. First it calls FollowRename with the shared namePrev, the
' edited box and its group's four slots. Next it resets to "(none)" any slot of that group whose
' text equals none of the group's six name boxes. Last it calls CalcRatings. Linebacker handlers
' touch only LB boxes and LBstarter slots, and defensive-line handlers only DL boxes and DLstarter
' slots.
Option Explicit On

Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to the text of LB3name, so while a name is typed the slot checks and
    ''' the ratings run again for each change.
    ''' </summary>
    Private Sub LB3name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB3name.TextChanged
        ' FollowRename must run before the checks. A slot still holding the box's text from before
        ' this change matches none of the six boxes, so it would be reset to "(none)" instead of
        ' following the new name.
        FollowRename(namePrev, LB3name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})

        ' A rename carries over to the slot. If slot 1 shows "Smith" and that player's box
        ' is edited to "Smithe", FollowRename updates the slot to "Smithe". The comparison below is
        ' exact, so "Smith " with a trailing space does not match "Smith".
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then LBstarter1.Text = "(none)"
        ' Slot 2 is kept if its text equals any one of the six boxes, not just the box being
        ' edited. With boxes "A" to "F" and slot 2 holding "C", all six tests but one are true, so
        ' it stays. If slot 2 holds "G", all six are true and it becomes "(none)".
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then LBstarter2.Text = "(none)"
        ' VB's And evaluates all six comparisons even after one is false. The result is the same
        ' as a short-circuit test, so only the amount of work differs.
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then LBstarter3.Text = "(none)"
        ' Duplicates are not checked here: two slots may hold the same name, and both are kept as
        ' long as one box holds it. An empty slot is kept whenever any box is also empty.
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then LBstarter4.Text = "(none)"
        ' Called last so the ratings see the slots after any rename and reset, and never a slot
        ' left with a name that no box holds.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same three steps as LB3name_TextChanged, started from LB4name. The checks still test all six
    ''' linebacker boxes, so the outcome does not depend on which box fired.
    ''' </summary>
    Private Sub LB4name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB4name.TextChanged
        ' Only the box argument differs from the other linebacker handlers. The slot array is the
        ' same four slots in the same order.
        FollowRename(namePrev, LB4name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then LBstarter1.Text = "(none)"
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then LBstarter2.Text = "(none)"
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then LBstarter3.Text = "(none)"
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then LBstarter4.Text = "(none)"
        ' Recomputed even when no slot changed, so the ratings also follow a rename that only
        ' altered a name box.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Handler for LB5name. It is identical to the LB4name handler except for the box passed to
    ''' FollowRename.
    ''' </summary>
    Private Sub LB5name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB5name.TextChanged
        FollowRename(namePrev, LB5name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        ' Slot 1 is compared with the current text of all six boxes. Renaming LB5name clears slot
        ' 1 only if slot 1 held a name that no box still holds after FollowRename has run.
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then LBstarter1.Text = "(none)"
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then LBstarter2.Text = "(none)"
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then LBstarter3.Text = "(none)"
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then LBstarter4.Text = "(none)"
        ' Runs whether or not any slot was reset.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Handler for LB6name, with the same order of steps as the other linebacker handlers.
    ''' </summary>
    Private Sub LB6name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB6name.TextChanged
        FollowRename(namePrev, LB6name, {LBstarter1, LBstarter2, LBstarter3, LBstarter4})
        ' Example: slot 1 holds "P6", which is LB6name's text. If LB6name is emptied and slot 1
        ' still reads "P6" after FollowRename, no box matches and slot 1 becomes "(none)".
        If LBstarter1.Text <> LB1name.Text And LBstarter1.Text <> LB2name.Text And LBstarter1.Text <> LB3name.Text And LBstarter1.Text <> LB4name.Text And LBstarter1.Text <> LB5name.Text And LBstarter1.Text <> LB6name.Text Then LBstarter1.Text = "(none)"
        If LBstarter2.Text <> LB1name.Text And LBstarter2.Text <> LB2name.Text And LBstarter2.Text <> LB3name.Text And LBstarter2.Text <> LB4name.Text And LBstarter2.Text <> LB5name.Text And LBstarter2.Text <> LB6name.Text Then LBstarter2.Text = "(none)"
        If LBstarter3.Text <> LB1name.Text And LBstarter3.Text <> LB2name.Text And LBstarter3.Text <> LB3name.Text And LBstarter3.Text <> LB4name.Text And LBstarter3.Text <> LB5name.Text And LBstarter3.Text <> LB6name.Text Then LBstarter3.Text = "(none)"
        If LBstarter4.Text <> LB1name.Text And LBstarter4.Text <> LB2name.Text And LBstarter4.Text <> LB3name.Text And LBstarter4.Text <> LB4name.Text And LBstarter4.Text <> LB5name.Text And LBstarter4.Text <> LB6name.Text Then LBstarter4.Text = "(none)"
        ' Ratings are recalculated after each linebacker edit, just as after each defensive-line
        ' edit.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Defensive-line counterpart of the linebacker handlers. It runs the same steps on the
    ''' DLstarter slots and the boxes DL1name to DL6name.
    ''' </summary>
    Private Sub DL1name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL1name.TextChanged
        ' The DL slot array passed here holds the same four slots that the checks below reset, so
        ' only defensive-line slots can follow or be cleared.
        FollowRename(namePrev, DL1name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})

        ' Renaming works the same way as for linebackers: editing the box of a DL starter moves
        ' that slot to the new name on each keystroke.
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then DLstarter1.Text = "(none)"
        ' Linebacker slots are never examined here. A defensive-line edit cannot clear an
        ' LBstarter slot, even when both groups use the same name.
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then DLstarter2.Text = "(none)"
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then DLstarter3.Text = "(none)"
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then DLstarter4.Text = "(none)"
        ' Runs after the four slot checks, as in every handler in this class.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' Handler for DL2name. Only the box passed to FollowRename differs from DL1name_TextChanged.
    ''' </summary>
    Private Sub DL2name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL2name.TextChanged
        FollowRename(namePrev, DL2name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})

        ' A slot already at "(none)" passes every test unless a box holds that exact text. It is
        ' then written "(none)" again, which leaves its value unchanged.
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then DLstarter1.Text = "(none)"
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then DLstarter2.Text = "(none)"
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then DLstarter3.Text = "(none)"
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then DLstarter4.Text = "(none)"
        ' Recalculates after the defensive-line slots are settled.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' Handler for DL3name, using the same FollowRename, check, CalcRatings order.
    ''' </summary>
    Private Sub DL3name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL3name.TextChanged
        FollowRename(namePrev, DL3name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        ' Each slot is tested on its own, so several slots can be cleared by one change. For
        ' example, if two slots both held the text DL3name had before this change and FollowRename
        ' moved neither, both become "(none)".
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then DLstarter1.Text = "(none)"
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then DLstarter2.Text = "(none)"
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then DLstarter3.Text = "(none)"
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then DLstarter4.Text = "(none)"
        ' Ratings follow the slot values left by the checks above.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' Handler for DL4name. Its checks compare against all six DL boxes, exactly as in the other DL
    ''' handlers.
    ''' </summary>
    Private Sub DL4name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL4name.TextChanged
        FollowRename(namePrev, DL4name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        ' The comparisons are on the full text, so a slot matches a box only when the two strings
        ' are equal.
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then DLstarter1.Text = "(none)"
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then DLstarter2.Text = "(none)"
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then DLstarter3.Text = "(none)"
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then DLstarter4.Text = "(none)"
        ' Called last for the same reason as in the linebacker handlers: ratings must not see a
        ' slot that is about to be reset.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' Handler for DL5name, the last defensive-line handler here, with the same steps as the
    ''' others.
    ''' </summary>
    Private Sub DL5name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DL5name.TextChanged
        FollowRename(namePrev, DL5name, {DLstarter1, DLstarter2, DLstarter3, DLstarter4})
        ' The six comparisons read the boxes' text at this moment, so any change FollowRename made
        ' to a slot is already seen here.
        If DLstarter1.Text <> DL1name.Text And DLstarter1.Text <> DL2name.Text And DLstarter1.Text <> DL3name.Text And DLstarter1.Text <> DL4name.Text And DLstarter1.Text <> DL5name.Text And DLstarter1.Text <> DL6name.Text Then DLstarter1.Text = "(none)"
        If DLstarter2.Text <> DL1name.Text And DLstarter2.Text <> DL2name.Text And DLstarter2.Text <> DL3name.Text And DLstarter2.Text <> DL4name.Text And DLstarter2.Text <> DL5name.Text And DLstarter2.Text <> DL6name.Text Then DLstarter2.Text = "(none)"
        If DLstarter3.Text <> DL1name.Text And DLstarter3.Text <> DL2name.Text And DLstarter3.Text <> DL3name.Text And DLstarter3.Text <> DL4name.Text And DLstarter3.Text <> DL5name.Text And DLstarter3.Text <> DL6name.Text Then DLstarter3.Text = "(none)"
        If DLstarter4.Text <> DL1name.Text And DLstarter4.Text <> DL2name.Text And DLstarter4.Text <> DL3name.Text And DLstarter4.Text <> DL4name.Text And DLstarter4.Text <> DL5name.Text And DLstarter4.Text <> DL6name.Text Then DLstarter4.Text = "(none)"
        ' Recalculates after every change to DL5name, including while a name is only partly typed.
        CalcRatings()
    End Sub

End Class
