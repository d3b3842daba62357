' Keeps the five OLstarter slots naming people who still appear in the eight OL name boxes while
' the OL2name through OL6name boxes are edited. Each handler takes the same three steps in a fixed
' order. First, FollowRename gets the shared namePrev field, the edited box and the five slots.
' Second, every slot is compared with all eight boxes and set to "(none)" if it matches none of
' them. Third, CalcRatings runs. The handlers share only namePrev and the controls' Text, and
' every handler checks all five slots whichever box changed.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps each of the five starter slots naming someone still on the lineman list. TextChanged
    ''' fires on every keystroke and on every assignment from code, so renaming "Smith" to "Smyth"
    ''' moves a starter showing "Smith" along with each changed character, and he ends as "Smyth".
    ''' </summary>
    Private Sub OL2name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL2name.TextChanged
        ' This must run before the checks below, because they compare against the boxes' current
        ' text. A slot still showing this box's earlier text would match no box, unless another
        ' box holds the same name, and would be reset to "(none)" unless FollowRename has already
        ' updated it. The slots are passed in order 1 to 5 in an array built anew on each event.
        FollowRename(namePrev, OL2name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' A slot is kept if it equals any of the eight boxes, not just the edited one. So when two
        ' linemen share a name, emptying one keeps the starter. An empty starter matches any empty
        ' name box and survives. VB's And evaluates all eight comparisons; here that only reads
        ' text. A slot already showing "(none)" is just assigned "(none)" again.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        ' Each slot is tested on its own. Two slots showing the same name are therefore kept or
        ' reset together, and nothing here stops one lineman from filling several slots.
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        ' A box whose text is literally "(none)" lets a "(none)" slot match, which has the same
        ' outcome as resetting it.
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"
        ' This is called only after all five slots are settled, so any reset above is already in
        ' place when CalcRatings runs. It runs on every TextChanged, which means once per
        ' keystroke.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' This takes the same steps as the OL2name handler, with OL3name as the edited box. The slot
    ''' checks are copied verbatim into every handler, so a change to the matching rule has to be
    ''' made in each copy.
    ''' </summary>
    Private Sub OL3name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL3name.TextChanged
        ' The same namePrev field is passed from every handler, so all of them read and possibly
        ' update one shared value rather than one per box.
        FollowRename(namePrev, OL3name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"
        ' This runs last for the same reason as in the OL2name handler: it sees the slots after
        ' pruning.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' This is the handler for OL4name. It follows the same order: follow the rename, then prune
    ''' every slot against all eight boxes, then recalculate.
    ''' </summary>
    Private Sub OL4name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL4name.TextChanged
        FollowRename(namePrev, OL4name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' Example: slot 1 shows "Jones" and OL4name changes from "Jones" to "Jone". If slot 1
        ' still reads "Jones" at this point and no other box reads "Jones", all eight inequalities
        ' are true and slot 1 becomes "(none)". If OL7name also reads "Jones", one inequality is
        ' false and slot 1 is kept.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"
        ' Ratings are recomputed even when no slot changed. Every edit to OL4name reaches this
        ' call.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' This is the handler for OL5name. Backspacing "Lee" to empty raises three events, for "Le",
    ''' "L" and "", and each one runs the full follow, prune and recalculate sequence.
    ''' </summary>
    Private Sub OL5name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL5name.TextChanged
        FollowRename(namePrev, OL5name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' While OL5name is being cleared, a slot holding one of its intermediate texts is checked
        ' again on each event. It survives only if FollowRename has carried it along or another
        ' box shows the same text.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"
        ' This is called after pruning, as in the other handlers, so it never sees a slot naming
        ' text that no box holds at the end of this event.
        CalcRatings()
    End Sub
    ''' <summary>
    ''' This is the handler for OL6name. It is identical to the others apart from the box passed to
    ''' FollowRename.
    ''' </summary>
    Private Sub OL6name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL6name.TextChanged
        FollowRename(namePrev, OL6name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' Slot order does not matter. The five checks are independent, so resetting slot 1 cannot
        ' change whether slot 2 matches.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then OLstarter1.Text = "(none)"
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then OLstarter2.Text = "(none)"
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then OLstarter3.Text = "(none)"
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then OLstarter4.Text = "(none)"
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then OLstarter5.Text = "(none)"
        ' This is the final step, taken once all five slots have been compared with the eight
        ' boxes' text as it stands after this edit.
        CalcRatings()
    End Sub
End Class
