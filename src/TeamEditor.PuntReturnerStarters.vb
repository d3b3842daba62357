Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills both punt returner pickers with the same eligible players and preselects the current
    ''' first and second returner in each. Nothing stops both pickers from holding the same player.
    ''' </summary>
    Private Sub PRstarter1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PRstarter1.DoubleClick
        ' Cleardepth is called before any list here is touched, so the clearing, filling and
        ' selecting that follow all happen after it and cannot be undone by it.
        Cleardepth()
        ' The two captions are set on every double-click, so the position labels read PR A and PR
        ' B for the first and second returner pickers whatever they showed before.
        editPOS1.Text = "PR A"
        editPOS2.Text = "PR B"
        ' Cleared first so that repeated double-clicks do not stack duplicate entries.
        editNAME1.Items.Clear()
        ' Both lists are cleared together and then filled with the same entries in the same order,
        ' so an index in one list points at the same player in the other.
        editNAME2.Items.Clear()

        ' Names are captured here so the starter slots can be matched to a player below. Matching
        ' runs RB, WR, DB, KR and the first hit wins, so a name shared by two slots resolves to
        ' the earlier group.
        Dim rb1 As String = RB1name.Text
        ' These locals are read only in the matching chains further down. Nothing between here and
        ' there changes the name boxes, so each local still equals the Text of its box when it is
        ' compared.
        Dim rb2 As String = RB2name.Text
        Dim rb3 As String = RB3name.Text
        Dim rb4 As String = RB4name.Text
        Dim rb5 As String = RB5name.Text

        ' The eight receiver names are compared after the five running back names, so a returner
        ' text equal to both an RB and a WR name selects the RB entry.
        Dim wr1 As String = WR1name.Text
        Dim wr2 As String = WR2name.Text
        Dim wr3 As String = WR3name.Text
        Dim wr4 As String = WR4name.Text
        Dim wr5 As String = WR5name.Text
        Dim wr6 As String = WR6name.Text
        Dim wr7 As String = WR7name.Text
        Dim wr8 As String = WR8name.Text

        ' Defensive back names come third in the matching order, after RB and WR.
        Dim db1 As String = DB1name.Text
        Dim db2 As String = DB2name.Text
        Dim db3 As String = DB3name.Text
        Dim db4 As String = DB4name.Text
        Dim db5 As String = DB5name.Text
        Dim db6 As String = DB6name.Text

        ' Kicker names are compared last. A kicker who also appears in an RB, WR or DB slot is
        ' therefore preselected with that group's tag, not with the untagged kicker entry.
        Dim kr1 As String = KR1name.Text
        Dim kr2 As String = KR2name.Text
        Dim kr3 As String = KR3name.Text
        Dim kr4 As String = KR4name.Text

        ' Both returner controls take their foreground and background colors from roadplayer, and
        ' this is redone on each double-click before the lists are filled.
        PRstarter1.ForeColor = roadplayer.ForeColor
        PRstarter1.BackColor = roadplayer.BackColor

        PRstarter2.ForeColor = roadplayer.ForeColor
        PRstarter2.BackColor = roadplayer.BackColor

        ' Names shorter than two characters, including empty ones, are left out of the pickers.
        If KR1name.Text.Length > 1 Then
            ' Kicker entries carry only the rating, with no position tag. For example, a name
            ' "Ace" with rating "75" gives "Ace [75]", while a DB gives "Ace [75 DB]". If the
            ' rating picker has no selection, SelectedItem is Nothing and & turns it into an empty
            ' string, giving "Ace []".
            editNAME1.Items.Add(KR1name.Text & " [" & KR1pr.SelectedItem & "]")
            ' Each accepted name is added to both lists, so the two pickers offer the same
            ' choices. If two slots hold the same name with the same rating and tag, both entries
            ' are added and their texts are identical, so the list cannot tell them apart.
            editNAME2.Items.Add(KR1name.Text & " [" & KR1pr.SelectedItem & "]")
        End If

        ' Each slot is tested on its own, so an empty KR1 does not stop KR2 to KR4 from being
        ' added. A gap in the roster simply leaves no entry.
        If KR2name.Text.Length > 1 Then
            editNAME1.Items.Add(KR2name.Text & " [" & KR2pr.SelectedItem & "]")
            editNAME2.Items.Add(KR2name.Text & " [" & KR2pr.SelectedItem & "]")
        End If

        If KR3name.Text.Length > 1 Then
            editNAME1.Items.Add(KR3name.Text & " [" & KR3pr.SelectedItem & "]")
            editNAME2.Items.Add(KR3name.Text & " [" & KR3pr.SelectedItem & "]")
        End If

        If KR4name.Text.Length > 1 Then
            editNAME1.Items.Add(KR4name.Text & " [" & KR4pr.SelectedItem & "]")
            editNAME2.Items.Add(KR4name.Text & " [" & KR4pr.SelectedItem & "]")
        End If

        ' Entries are added in the order KR, DB, WR, RB, the reverse of the matching order used
        ' below. Position in the list has no effect on which entry is preselected, because
        ' selection goes by the exact text.
        If DB1name.Text.Length > 1 Then
            editNAME1.Items.Add(DB1name.Text & " [" & DB1pr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB1name.Text & " [" & DB1pr.SelectedItem & " DB]")
        End If

        If DB2name.Text.Length > 1 Then
            editNAME1.Items.Add(DB2name.Text & " [" & DB2pr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB2name.Text & " [" & DB2pr.SelectedItem & " DB]")
        End If

        If DB3name.Text.Length > 1 Then
            editNAME1.Items.Add(DB3name.Text & " [" & DB3pr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB3name.Text & " [" & DB3pr.SelectedItem & " DB]")
        End If

        If DB4name.Text.Length > 1 Then
            editNAME1.Items.Add(DB4name.Text & " [" & DB4pr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB4name.Text & " [" & DB4pr.SelectedItem & " DB]")
        End If

        If DB5name.Text.Length > 1 Then
            editNAME1.Items.Add(DB5name.Text & " [" & DB5pr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB5name.Text & " [" & DB5pr.SelectedItem & " DB]")
        End If

        If DB6name.Text.Length > 1 Then
            editNAME1.Items.Add(DB6name.Text & " [" & DB6pr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB6name.Text & " [" & DB6pr.SelectedItem & " DB]")
        End If

        ' Receivers get the WR tag inside the brackets after the rating, for example "Ace [75
        ' WR]".
        If WR1name.Text.Length > 1 Then
            editNAME1.Items.Add(WR1name.Text & " [" & WR1pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR1name.Text & " [" & WR1pr.SelectedItem & " WR]")
        End If
        If WR2name.Text.Length > 1 Then
            editNAME1.Items.Add(WR2name.Text & " [" & WR2pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR2name.Text & " [" & WR2pr.SelectedItem & " WR]")
        End If

        If WR3name.Text.Length > 1 Then
            editNAME1.Items.Add(WR3name.Text & " [" & WR3pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR3name.Text & " [" & WR3pr.SelectedItem & " WR]")
        End If

        If WR4name.Text.Length > 1 Then
            editNAME1.Items.Add(WR4name.Text & " [" & WR4pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR4name.Text & " [" & WR4pr.SelectedItem & " WR]")
        End If
        If WR5name.Text.Length > 1 Then
            editNAME1.Items.Add(WR5name.Text & " [" & WR5pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR5name.Text & " [" & WR5pr.SelectedItem & " WR]")
        End If
        If WR6name.Text.Length > 1 Then
            editNAME1.Items.Add(WR6name.Text & " [" & WR6pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR6name.Text & " [" & WR6pr.SelectedItem & " WR]")
        End If

        If WR7name.Text.Length > 1 Then
            editNAME1.Items.Add(WR7name.Text & " [" & WR7pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR7name.Text & " [" & WR7pr.SelectedItem & " WR]")
        End If

        If WR8name.Text.Length > 1 Then
            editNAME1.Items.Add(WR8name.Text & " [" & WR8pr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR8name.Text & " [" & WR8pr.SelectedItem & " WR]")
        End If

        ' Running backs are added last, just above the (none) entry that follows.
        If RB1name.Text.Length > 1 Then
            editNAME1.Items.Add(RB1name.Text & " [" & RB1pr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB1name.Text & " [" & RB1pr.SelectedItem & " RB]")
        End If

        If RB2name.Text.Length > 1 Then
            editNAME1.Items.Add(RB2name.Text & " [" & RB2pr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB2name.Text & " [" & RB2pr.SelectedItem & " RB]")
        End If

        If RB3name.Text.Length > 1 Then
            editNAME1.Items.Add(RB3name.Text & " [" & RB3pr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB3name.Text & " [" & RB3pr.SelectedItem & " RB]")
        End If


        If RB4name.Text.Length > 1 Then
            editNAME1.Items.Add(RB4name.Text & " [" & RB4pr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB4name.Text & " [" & RB4pr.SelectedItem & " RB]")
        End If

        If RB5name.Text.Length > 1 Then
            editNAME1.Items.Add(RB5name.Text & " [" & RB5pr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB5name.Text & " [" & RB5pr.SelectedItem & " RB]")
        End If

        ' "(none)" is always added after the players, so each list holds at least this entry. It
        ' sits at the bottom whatever the roster.
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")

        ' Only the name is compared, but the item selected is rebuilt with the rating and tag.
        ' That text must equal the entry added above character for character. If the matched slot
        ' was skipped above for a short name, no list entry equals it and nothing is selected from
        ' this branch.
        If PRstarter1.Text = rb1 Then
            ' Worked example: RB1name holds "Ace", RB1pr has "75" selected and PRstarter1 shows
            ' "Ace". The first test passes, the rebuilt text is "Ace [75 RB]", and that equals the
            ' entry added earlier, so it becomes the selected item. If PRstarter1 and RB1name are
            ' both empty, this test also passes, but RB1 was never added, so no entry matches and
            ' the fallback after both chains selects (none).
            editNAME1.SelectedItem = RB1name.Text & " [" & RB1pr.SelectedItem & " RB]"

        ElseIf PRstarter1.Text = rb2 Then
            editNAME1.SelectedItem = RB2name.Text & " [" & RB2pr.SelectedItem & " RB]"

        ElseIf PRstarter1.Text = rb3 Then
            editNAME1.SelectedItem = RB3name.Text & " [" & RB3pr.SelectedItem & " RB]"

        ElseIf PRstarter1.Text = rb4 Then
            editNAME1.SelectedItem = RB4name.Text & " [" & RB4pr.SelectedItem & " RB]"

        ElseIf PRstarter1.Text = rb5 Then
            editNAME1.SelectedItem = RB5name.Text & " [" & RB5pr.SelectedItem & " RB]"

        ElseIf PRstarter1.Text = wr1 Then
            ' This branch is reached only when none of the five RB names equals the returner text.
            editNAME1.SelectedItem = WR1name.Text & " [" & WR1pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = wr2 Then
            editNAME1.SelectedItem = WR2name.Text & " [" & WR2pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = wr3 Then
            editNAME1.SelectedItem = WR3name.Text & " [" & WR3pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = wr4 Then
            editNAME1.SelectedItem = WR4name.Text & " [" & WR4pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = wr5 Then
            editNAME1.SelectedItem = WR5name.Text & " [" & WR5pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = wr6 Then
            editNAME1.SelectedItem = WR6name.Text & " [" & WR6pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = wr7 Then
            editNAME1.SelectedItem = WR7name.Text & " [" & WR7pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = wr8 Then
            editNAME1.SelectedItem = WR8name.Text & " [" & WR8pr.SelectedItem & " WR]"

        ElseIf PRstarter1.Text = db1 Then
            editNAME1.SelectedItem = DB1name.Text & " [" & DB1pr.SelectedItem & " DB]"

        ElseIf PRstarter1.Text = db2 Then
            editNAME1.SelectedItem = DB2name.Text & " [" & DB2pr.SelectedItem & " DB]"

        ElseIf PRstarter1.Text = db3 Then
            editNAME1.SelectedItem = DB3name.Text & " [" & DB3pr.SelectedItem & " DB]"

        ElseIf PRstarter1.Text = db4 Then
            editNAME1.SelectedItem = DB4name.Text & " [" & DB4pr.SelectedItem & " DB]"

        ElseIf PRstarter1.Text = db5 Then
            editNAME1.SelectedItem = DB5name.Text & " [" & DB5pr.SelectedItem & " DB]"

        ElseIf PRstarter1.Text = db6 Then
            editNAME1.SelectedItem = DB6name.Text & " [" & DB6pr.SelectedItem & " DB]"

        ElseIf PRstarter1.Text = kr1 Then
            ' Kicker entries are rebuilt without a position tag, the same way they were added.
            editNAME1.SelectedItem = KR1name.Text & " [" & KR1pr.SelectedItem & "]"

        ElseIf PRstarter1.Text = kr2 Then
            editNAME1.SelectedItem = KR2name.Text & " [" & KR2pr.SelectedItem & "]"

        ElseIf PRstarter1.Text = kr3 Then
            editNAME1.SelectedItem = KR3name.Text & " [" & KR3pr.SelectedItem & "]"

        ElseIf PRstarter1.Text = kr4 Then
            editNAME1.SelectedItem = KR4name.Text & " [" & KR4pr.SelectedItem & "]"
        Else
            If editNAME1.Items.Count > 0 Then
                ' By this point the list holds at least the (none) entry, so this test passes and
                ' (none) is selected whenever the returner text equals no slot name.
                editNAME1.SelectedItem = "(none)"
            End If
        End If

        ' Same matching as for the first returner, in the same group order, so the same
        ' first-match rule applies.
        If PRstarter2.Text = rb1 Then
            ' This chain does not look at the first picker's choice, so if both returner controls
            ' show the same name, both pickers preselect the same entry.
            editNAME2.SelectedItem = RB1name.Text & " [" & RB1pr.SelectedItem & " RB]"

        ElseIf PRstarter2.Text = rb2 Then
            editNAME2.SelectedItem = RB2name.Text & " [" & RB2pr.SelectedItem & " RB]"

        ElseIf PRstarter2.Text = rb3 Then
            editNAME2.SelectedItem = RB3name.Text & " [" & RB3pr.SelectedItem & " RB]"

        ElseIf PRstarter2.Text = rb4 Then
            editNAME2.SelectedItem = RB4name.Text & " [" & RB4pr.SelectedItem & " RB]"

        ElseIf PRstarter2.Text = rb5 Then
            editNAME2.SelectedItem = RB5name.Text & " [" & RB5pr.SelectedItem & " RB]"

        ElseIf PRstarter2.Text = wr1 Then
            editNAME2.SelectedItem = WR1name.Text & " [" & WR1pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = wr2 Then
            editNAME2.SelectedItem = WR2name.Text & " [" & WR2pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = wr3 Then
            editNAME2.SelectedItem = WR3name.Text & " [" & WR3pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = wr4 Then
            editNAME2.SelectedItem = WR4name.Text & " [" & WR4pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = wr5 Then
            editNAME2.SelectedItem = WR5name.Text & " [" & WR5pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = wr6 Then
            editNAME2.SelectedItem = WR6name.Text & " [" & WR6pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = wr7 Then
            editNAME2.SelectedItem = WR7name.Text & " [" & WR7pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = wr8 Then
            editNAME2.SelectedItem = WR8name.Text & " [" & WR8pr.SelectedItem & " WR]"

        ElseIf PRstarter2.Text = db1 Then
            editNAME2.SelectedItem = DB1name.Text & " [" & DB1pr.SelectedItem & " DB]"

        ElseIf PRstarter2.Text = db2 Then
            editNAME2.SelectedItem = DB2name.Text & " [" & DB2pr.SelectedItem & " DB]"

        ElseIf PRstarter2.Text = db3 Then
            editNAME2.SelectedItem = DB3name.Text & " [" & DB3pr.SelectedItem & " DB]"

        ElseIf PRstarter2.Text = db4 Then
            editNAME2.SelectedItem = DB4name.Text & " [" & DB4pr.SelectedItem & " DB]"

        ElseIf PRstarter2.Text = db5 Then
            editNAME2.SelectedItem = DB5name.Text & " [" & DB5pr.SelectedItem & " DB]"

        ElseIf PRstarter2.Text = db6 Then
            editNAME2.SelectedItem = DB6name.Text & " [" & DB6pr.SelectedItem & " DB]"

        ElseIf PRstarter2.Text = kr1 Then
            editNAME2.SelectedItem = KR1name.Text & " [" & KR1pr.SelectedItem & "]"

        ElseIf PRstarter2.Text = kr2 Then
            editNAME2.SelectedItem = KR2name.Text & " [" & KR2pr.SelectedItem & "]"

        ElseIf PRstarter2.Text = kr3 Then
            editNAME2.SelectedItem = KR3name.Text & " [" & KR3pr.SelectedItem & "]"

        ElseIf PRstarter2.Text = kr4 Then
            editNAME2.SelectedItem = KR4name.Text & " [" & KR4pr.SelectedItem & "]"

        Else
            If editNAME2.Items.Count > 0 Then
                ' As with the first picker, (none) is chosen when PRstarter2's text equals no slot
                ' name.
                editNAME2.SelectedItem = "(none)"
            End If
        End If
        ' Items.Clear at the top left both pickers with no selection, and setting SelectedItem to
        ' text that equals no entry leaves it that way. A negative index here therefore means a
        ' name matched a slot whose entry was skipped, and (none) is selected instead.
        If editNAME1.SelectedIndex < 0 Then editNAME1.SelectedItem = "(none)"
        ' The same fallback for the second picker, so both pickers end with an entry selected.
        If editNAME2.SelectedIndex < 0 Then editNAME2.SelectedItem = "(none)"

        ' The pickers are shown only after their lists and selections are filled, so they never
        ' appear empty or half-built.
        editNAME1.Visible = True
        ' Each caption is shown in the same step as its picker, so neither picker appears without
        ' its PR A or PR B label.
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True

    End Sub
End Class
