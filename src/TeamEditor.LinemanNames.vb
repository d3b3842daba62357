' Keeps the five offensive-line starter slots consistent with the eight lineman name boxes while
' names OL2 through OL6 are edited. Each handler first passes namePrev, the edited box and all
' five slots to FollowRename. It then sends any slot whose text equals none of OL1name through
' OL8name back to "(none)" and finishes with CalcRatings. All five handlers share that order and
' differ only in which box they pass. Slots are checked against every box, so a change in one box
' can clear a slot that held a name from any box.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextChanged fires on every keystroke and on assignments from code, so the check runs against
    ''' half-typed names. Renaming "Smith" to "Smithe" moves a slot holding "Smith" to "Smithe" as soon
    ''' as the "e" is typed, so the slot keeps the player.
    ''' </summary>
    Private Sub OL2name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL2name.TextChanged
        ' FollowRename comes before the membership checks, so any slot it rewrites is tested
        ' against the new name. If the checks ran first, a slot still holding the old name would
        ' match no box and be reset to "(none)".
        FollowRename(namePrev, OL2name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' A slot survives only if its text exactly equals at least one of the eight name boxes,
        ' including the box being edited. With And, all eight comparisons run even after one
        ' fails, but the result is the same as a short-circuit test. For example, a slot reading
        ' "Jones" with no box reading "Jones" becomes "(none)".
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            ' A slot that already reads "(none)" also matches no box unless some lineman is
            ' literally named "(none)", so it is assigned "(none)" again.
            OLstarter1.Text = "(none)"
        End If
        ' Each slot is tested on its own, so two slots holding the same name are kept or cleared
        ' together. A name typed into two boxes still counts as one match.
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        ' If any name box is empty, a slot whose text is empty matches it and is left as it is
        ' rather than reset.
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If
        ' CalcRatings is called on every keystroke, after every slot has been checked, whether or
        ' not any slot changed.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Same steps as the OL2 handler, triggered by OL3name. A half-typed name here can match
    ''' nothing, so a slot that FollowRename does not carry along is cleared before typing is
    ''' finished.
    ''' </summary>
    Private Sub OL3name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL3name.TextChanged
        ' Passing OL3name tells FollowRename which box changed. namePrev is the shared value it is
        ' given for the previous text.
        FollowRename(namePrev, OL3name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' The test list is the same fixed set of eight boxes in every handler. Adding a ninth
        ' lineman box would mean extending all forty conditions, not just this one.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            OLstarter1.Text = "(none)"
        End If
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If
        ' The ratings are refreshed even when the edit only restores a name that was already
        ' there.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Handles OL4name with the same order of steps: follow the rename, reset orphaned slots,
    ''' recalculate.
    ''' </summary>
    Private Sub OL4name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL4name.TextChanged
        FollowRename(namePrev, OL4name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' Slots are checked in order 1 to 5. Clearing one slot does not affect the test for the
        ' next, because slots are compared only with name boxes and never with each other.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            OLstarter1.Text = "(none)"
        End If
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If
        ' CalcRatings runs once the five slot texts reflect the new name list.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Handles OL5name with the same order of steps as the other name handlers.
    ''' </summary>
    Private Sub OL5name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL5name.TextChanged
        FollowRename(namePrev, OL5name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' Comparison is whole-string. A slot holding "Smith" does not survive against a box
        ' reading "Smit" or "Smith " with a trailing space.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            OLstarter1.Text = "(none)"
        End If
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If
        ' Recalculation follows the slot reset so that it sees "(none)" in any slot that was just
        ' cleared.
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Handles OL6name with the same order of steps. Its FollowRename call gets the same five
    ''' slots, so a renamed player is followed into whichever slot holds them.
    ''' </summary>
    Private Sub OL6name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OL6name.TextChanged
        FollowRename(namePrev, OL6name, {OLstarter1, OLstarter2, OLstarter3, OLstarter4, OLstarter5})
        ' Clearing a box entirely leaves every slot that held that name with no match, so those
        ' slots read "(none)" afterwards.
        If OLstarter1.Text <> OL1name.Text And OLstarter1.Text <> OL2name.Text And OLstarter1.Text <> OL3name.Text And OLstarter1.Text <> OL4name.Text And OLstarter1.Text <> OL5name.Text And OLstarter1.Text <> OL6name.Text And OLstarter1.Text <> OL7name.Text And OLstarter1.Text <> OL8name.Text Then
            OLstarter1.Text = "(none)"
        End If
        If OLstarter2.Text <> OL1name.Text And OLstarter2.Text <> OL2name.Text And OLstarter2.Text <> OL3name.Text And OLstarter2.Text <> OL4name.Text And OLstarter2.Text <> OL5name.Text And OLstarter2.Text <> OL6name.Text And OLstarter2.Text <> OL7name.Text And OLstarter2.Text <> OL8name.Text Then
            OLstarter2.Text = "(none)"
        End If
        If OLstarter3.Text <> OL1name.Text And OLstarter3.Text <> OL2name.Text And OLstarter3.Text <> OL3name.Text And OLstarter3.Text <> OL4name.Text And OLstarter3.Text <> OL5name.Text And OLstarter3.Text <> OL6name.Text And OLstarter3.Text <> OL7name.Text And OLstarter3.Text <> OL8name.Text Then
            OLstarter3.Text = "(none)"
        End If
        If OLstarter4.Text <> OL1name.Text And OLstarter4.Text <> OL2name.Text And OLstarter4.Text <> OL3name.Text And OLstarter4.Text <> OL4name.Text And OLstarter4.Text <> OL5name.Text And OLstarter4.Text <> OL6name.Text And OLstarter4.Text <> OL7name.Text And OLstarter4.Text <> OL8name.Text Then
            OLstarter4.Text = "(none)"
        End If
        If OLstarter5.Text <> OL1name.Text And OLstarter5.Text <> OL2name.Text And OLstarter5.Text <> OL3name.Text And OLstarter5.Text <> OL4name.Text And OLstarter5.Text <> OL5name.Text And OLstarter5.Text <> OL6name.Text And OLstarter5.Text <> OL7name.Text And OLstarter5.Text <> OL8name.Text Then
            OLstarter5.Text = "(none)"
        End If
        ' The final CalcRatings call is the same as in the other handlers and runs after the OL6
        ' edit has settled the slots.
        CalcRatings()
    End Sub

End Class
