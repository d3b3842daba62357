Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the five line editor lists from the eight roster slots and preselects the player who
    ''' holds each starter spot. All five lists get the same entries in the same order, so nothing
    ''' here stops one player from being chosen for several spots.
    ''' </summary>
    Private Sub OLstarter1_DoubleClick(sender As Object, e As System.EventArgs) Handles OLstarter1.DoubleClick
        ' Cleardepth runs before any list here is cleared or filled.
        Cleardepth()

        ' All five editor spots are labeled OL because every list here edits an offensive line
        ' starter.
        editPOS1.Text = "OL"
        ' editPOS2 through editPOS5 get the same fixed text as editPOS1, and nothing in this
        ' method changes the labels based on which starter was double-clicked, so the editor
        ' always opens on all five spots at once.
        editPOS2.Text = "OL"
        editPOS3.Text = "OL"
        editPOS4.Text = "OL"
        editPOS5.Text = "OL"
        ' The lists are cleared before refilling. Without this, each double-click would append
        ' another copy of every entry, and the preselect would match the first of the duplicates.
        editNAME1.Items.Clear()
        ' Clearing a list also drops any item selected in it from an earlier opening, so each
        ' preselect step below starts from a list with no choice made.
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        editNAME4.Items.Clear()
        editNAME5.Items.Clear()
        ' Snapshot of the eight roster names for the starter comparisons below. Nothing in this
        ' method changes the name controls, so these stay equal to the OLxname text the list
        ' entries are built from.
        Dim OL1 As String = OL1name.Text
        ' A slot whose name is empty or one character long still gets a snapshot here. It can
        ' therefore still match a starter below even though the length checks give it no list
        ' entry.
        Dim OL2 As String = OL2name.Text
        Dim OL3 As String = OL3name.Text
        Dim OL4 As String = OL4name.Text
        Dim OL5 As String = OL5name.Text
        Dim OL6 As String = OL6name.Text
        Dim OL7 As String = OL7name.Text
        ' OL8 is the last snapshot taken. A starter whose text equals none of OL1 to OL8 falls
        ' through to the "(none)" branch of its matching chain.
        Dim OL8 As String = OL8name.Text


        ' olrun and olpass are shared by every block below. Each Select Case assigns them on every
        ' path, so no block reads a score left over from the previous player.
        Dim olrun As Integer = 0
        ' The starting zeros never reach any string. Every place that joins olrun and olpass into
        ' text first runs both Select Case blocks for one slot.
        Dim olpass As Integer = 0
        ' Resets all five starter spots to roadplayer's colors, not just the one that was
        ' double-clicked.
        OLstarter1.ForeColor = roadplayer.ForeColor
        ' Only ForeColor and BackColor are touched. Each starter's Text is left as it was, and the
        ' matching chains below compare that Text against the roster snapshots.
        OLstarter1.BackColor = roadplayer.BackColor
        OLstarter2.ForeColor = roadplayer.ForeColor
        OLstarter2.BackColor = roadplayer.BackColor
        OLstarter3.ForeColor = roadplayer.ForeColor
        OLstarter3.BackColor = roadplayer.BackColor
        OLstarter4.ForeColor = roadplayer.ForeColor
        OLstarter4.BackColor = roadplayer.BackColor
        OLstarter5.ForeColor = roadplayer.ForeColor
        ' After this line all five starter controls share roadplayer's two colors, and no later
        ' step in this method changes them again.
        OLstarter5.BackColor = roadplayer.BackColor
        ' Only names of two or more characters are listed. An empty or one-character slot adds no
        ' entry to any spot, so each list holds from zero to eight players plus "(none)".
        If (OL1name.Text.Length > 1) Then
            ' Maps the run rating's list position to a signed score: index 0 gives 1 and index 1
            ' gives 0. Any other index, including -1 when nothing is selected, gives -1.
            Select Case OL1run.SelectedIndex
                ' For example, a run list set to its first item gives olrun = 1, its second gives
                ' 0, and its third gives -1. Only the first two indexes are named, so the score
                ' takes just these three values however many items the rating list holds.
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            ' The pass score uses the same index mapping as the run score: 0 gives 1, 1 gives 0,
            ' anything else gives -1.
            Select Case OL1pass.SelectedIndex
                ' olpass comes from OL1pass alone and never from OL1run. Changing one rating list
                ' changes only its own half of the bracketed text.
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' Entry format is the name followed by the run and pass scores. For example, a run
            ' index of 0 and a pass index of 2 give "Name [1/-1 (R/P)]".
            editNAME1.Items.Add(OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            ' editNAME2 to editNAME5 get the same concatenation from the same olrun and olpass.
            ' All five lists therefore hold an identical string at the same index, and one built
            ' string can find the player in any of them.
            editNAME2.Items.Add(OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            ' When slot 1 is listed, its entry is at index 0 in every list. If slot 1's name is a
            ' single letter such as "X", it is skipped, and slot 2's entry moves to index 0
            ' instead.
            editNAME5.Items.Add(OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' Same mapping and format as slot 1. Entries are added in roster slot order 1 through 8,
        ' so a player's position in every list depends on his slot number.
        If (OL2name.Text.Length > 1) Then
            ' For example, a slot 2 name "Lee" with its run list on the second item and its pass
            ' list on the first gives olrun = 0 and olpass = 1.
            Select Case OL2run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            ' OL2pass is read even when OL2run has no selection. The two scores are found
            ' independently, so a pair such as -1 for run and 1 for pass is possible.
            Select Case OL2pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' With the values from the example above, all five lists receive "Lee [0/1 (R/P)]".
            editNAME1.Items.Add(OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME2.Items.Add(OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME5.Items.Add(OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' Slot 3 follows the same rule: skipped when its name is shorter than two characters.
        If (OL3name.Text.Length > 1) Then
            ' If slot 3 is skipped by the length check, olrun and olpass keep slot 2's values.
            ' Nothing reads them until the next listed slot or a starter match overwrites both.
            Select Case OL3run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL3pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' Items.Add appends, so slot 3's entry comes after any entries from slots 1 and 2 and
            ' before "(none)".
            editNAME1.Items.Add(OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME2.Items.Add(OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME5.Items.Add(OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' The test reads OL4name.Text rather than the OL4 snapshot; both hold the same text here.
        ' A name of two spaces has Length 2 and is listed, while "J" is not.
        If (OL4name.Text.Length > 1) Then
            Select Case OL4run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            ' OL4pass is paired by number with OL4name. Using another slot's rating control here
            ' would show that slot's pass score beside this player's name.
            Select Case OL4pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' The entry text starts with OL4name.Text exactly as typed, with no trimming. The
            ' matching chains depend on this, because they compare the untrimmed starter text with
            ' the untrimmed snapshot.
            editNAME1.Items.Add(OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME2.Items.Add(OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME5.Items.Add(OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' With slots 1 to 4 all listed, slot 5's entry lands at index 4 in each list. Each skipped
        ' earlier slot moves it up one place.
        If (OL5name.Text.Length > 1) Then
            Select Case OL5run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL5pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' Slot 5 is added to editNAME5 as well as the other four lists, so any spot can be set
            ' to any listed player, not only the player in the matching roster slot.
            editNAME1.Items.Add(OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME2.Items.Add(OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME5.Items.Add(OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' Slots 6 to 8 are handled exactly like slots 1 to 5. The lists make no split between the
        ' first five roster slots and the rest, so any of the eight can be offered for any spot.
        If (OL6name.Text.Length > 1) Then
            Select Case OL6run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL6pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME1.Items.Add(OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME2.Items.Add(OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME5.Items.Add(OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' Each slot has its own pair of rating controls, OL7run and OL7pass here. Slot 7's scores
        ' never depend on another slot's ratings.
        If (OL7name.Text.Length > 1) Then
            Select Case OL7run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL7pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME1.Items.Add(OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME2.Items.Add(OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME5.Items.Add(OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' Slot 8 is the last player slot; "(none)" is added after it.
        If (OL8name.Text.Length > 1) Then
            ' Slot 8 is checked last, so its entry, when present, is the final player entry in
            ' every list.
            Select Case OL8run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL8pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' With all eight slots listed, this entry sits at index 7 and "(none)" follows at
            ' index 8, giving nine items per list.
            editNAME1.Items.Add(OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME2.Items.Add(OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME3.Items.Add(OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME4.Items.Add(OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
            editNAME5.Items.Add(OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]")
        End If
        ' Added after all players, so "(none)" is always the last entry. Every list therefore has
        ' at least one item, even when no lineman's name is long enough to be listed.
        editNAME1.Items.Add("(none)")
        ' The "(none)" text added here must match the "(none)" passed to SelectedItem in each
        ' fallback branch below. Otherwise those branches would select nothing.
        editNAME2.Items.Add("(none)")
        editNAME3.Items.Add("(none)")
        editNAME4.Items.Add("(none)")
        editNAME5.Items.Add("(none)")

        ' The first roster slot whose name equals this starter's text wins. If two slots hold the
        ' same name, the lower-numbered slot's ratings are used to build the selection string. The
        ' comparison is on the whole text, so a starter showing anything besides the bare name
        ' matches no slot.
        If OLstarter1.Text = OL1 Then
            ' When starter 1 matches slot 1, both scores are recomputed from OL1run and OL1pass.
            ' Nothing in this method has changed those controls since the list was built, so the
            ' scores equal the ones in slot 1's list entry.
            Select Case OL1run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL1pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' The selection string is rebuilt with the same rating mapping and format as the list
            ' entries. SelectedItem only finds the entry when both strings match character for
            ' character, so a change to the label format must be made in every Items.Add and every
            ' SelectedItem assignment together.
            editNAME1.SelectedItem = OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter1.Text = OL2 Then
            ' For example, if OL1 is "Brown", OL2 is "Smith" and starter 1 shows "Smith", the
            ' first test fails and this branch runs. With OL2run at index 0 and OL2pass at index
            ' 2, the selection string is "Smith [1/-1 (R/P)]".
            Select Case OL2run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL2pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' SelectedItem looks through editNAME1's items for an equal string. If slot 2 was
            ' never listed because its name is shorter than two characters, no entry can equal
            ' this string, and "(none)" is not chosen either.
            editNAME1.SelectedItem = OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter1.Text = OL3 Then
            Select Case OL3run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL3pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME1.SelectedItem = OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter1.Text = OL4 Then
            Select Case OL4run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL4pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' Starter 1 can match any of the eight slots. The slot picked here decides only which
            ' rating controls feed the scores, not which list gets the selection.
            editNAME1.SelectedItem = OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter1.Text = OL5 Then
            Select Case OL5run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL5pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME1.SelectedItem = OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter1.Text = OL6 Then
            Select Case OL6run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL6pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' If slots 2 and 6 hold the same name, the slot 2 branch runs first and this one is
            ' never reached for that name. When their ratings also agree, the two entries are
            ' identical strings, and the search stops at slot 2's copy.
            editNAME1.SelectedItem = OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter1.Text = OL7 Then
            Select Case OL7run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL7pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME1.SelectedItem = OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter1.Text = OL8 Then
            Select Case OL8run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL8pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' This is the last test in the chain. An empty starter text matches the first slot
            ' whose snapshot is also empty, so it takes that slot's branch instead of the
            ' fallback.
            editNAME1.SelectedItem = OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        Else
            ' This count test always passes here, because "(none)" was added to every list above.
            ' The fallback runs only when the starter's text equals no roster name; for example,
            ' "Smith " with a trailing space does not equal "Smith".
            If editNAME1.Items.Count > 0 Then
                ' The spot opens on the last entry, "(none)", rather than with no selection.
                editNAME1.SelectedItem = "(none)"
            End If
        End If

        ' Same matching for the second starter spot. Only editNAME2's selection is set, and
        ' olrun/olpass are recomputed here rather than reused from the list-building blocks.
        If OLstarter2.Text = OL1 Then
            ' Starter 2 is tested against the same eight snapshots in the same order as starter 1.
            ' If two starters show the same text, both get the same slot's entry selected, each in
            ' its own list.
            Select Case OL1run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            ' Slot 1's scores are computed again here for starter 2. They come out the same as in
            ' starter 1's chain, because the rating controls are unchanged.
            Select Case OL1pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME2.SelectedItem = OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter2.Text = OL2 Then
            Select Case OL2run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL2pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME2.SelectedItem = OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter2.Text = OL3 Then
            Select Case OL3run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL3pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME2.SelectedItem = OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter2.Text = OL4 Then
            Select Case OL4run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL4pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME2.SelectedItem = OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter2.Text = OL5 Then
            Select Case OL5run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL5pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME2.SelectedItem = OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter2.Text = OL6 Then
            Select Case OL6run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL6pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME2.SelectedItem = OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter2.Text = OL7 Then
            Select Case OL7run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL7pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' A starter 2 text that matches slot 7 selects slot 7's entry even if starter 1 was
            ' also matched to slot 7. The chains do not check each other's results.
            editNAME2.SelectedItem = OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter2.Text = OL8 Then
            Select Case OL8run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL8pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME2.SelectedItem = OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        Else
            ' As in starter 1's chain, editNAME2 holds at least "(none)" at this point, so this
            ' guard passes.
            If editNAME2.Items.Count > 0 Then
                editNAME2.SelectedItem = "(none)"
            End If
        End If

        ' Same matching for the third starter spot, writing only to editNAME3.
        If OLstarter3.Text = OL1 Then
            Select Case OL1run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL1pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' Only editNAME3 receives this string. editNAME1 and editNAME2 keep the selections set
            ' above.
            editNAME3.SelectedItem = OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter3.Text = OL2 Then
            Select Case OL2run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL2pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME3.SelectedItem = OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter3.Text = OL3 Then
            Select Case OL3run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL3pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME3.SelectedItem = OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter3.Text = OL4 Then
            Select Case OL4run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL4pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME3.SelectedItem = OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter3.Text = OL5 Then
            ' If starter 3 shows "Diaz" and only slot 5 holds "Diaz", the tests for slots 1 to 4
            ' fail and this branch runs. With OL5run at index 2 and OL5pass at index 1, it selects
            ' "Diaz [-1/0 (R/P)]" in editNAME3.
            Select Case OL5run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL5pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME3.SelectedItem = OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter3.Text = OL6 Then
            Select Case OL6run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL6pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME3.SelectedItem = OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter3.Text = OL7 Then
            Select Case OL7run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL7pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME3.SelectedItem = OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter3.Text = OL8 Then
            Select Case OL8run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL8pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME3.SelectedItem = OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        Else
            ' editNAME3 ends with "(none)" here, so the spot falls back to it whenever starter 3's
            ' text matches no snapshot.
            If editNAME3.Items.Count > 0 Then
                editNAME3.SelectedItem = "(none)"
            End If
        End If

        ' Same matching for the fourth starter spot, writing only to editNAME4.
        If OLstarter4.Text = OL1 Then
            ' Whatever values starter 3's chain left in olrun and olpass are overwritten before
            ' use on every matching branch, and the fallback branch reads neither.
            Select Case OL1run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL1pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' Only the first true test runs. If slots 1 and 4 share a name but have different
            ' ratings, editNAME4 always gets slot 1's entry, and slot 4's copy in the list is
            ' never preselected.
            editNAME4.SelectedItem = OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter4.Text = OL2 Then
            Select Case OL2run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL2pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME4.SelectedItem = OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter4.Text = OL3 Then
            Select Case OL3run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL3pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME4.SelectedItem = OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter4.Text = OL4 Then
            Select Case OL4run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL4pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' The string built here repeats the list entry format exactly. Changing the brackets
            ' or the "(R/P)" text in only some places would leave this spot unselected.
            editNAME4.SelectedItem = OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter4.Text = OL5 Then
            Select Case OL5run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL5pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME4.SelectedItem = OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter4.Text = OL6 Then
            Select Case OL6run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL6pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME4.SelectedItem = OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter4.Text = OL7 Then
            Select Case OL7run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL7pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME4.SelectedItem = OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter4.Text = OL8 Then
            Select Case OL8run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL8pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME4.SelectedItem = OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        Else
            ' The guard passes for the same reason as in the earlier chains: "(none)" is the last
            ' item of editNAME4.
            If editNAME4.Items.Count > 0 Then
                editNAME4.SelectedItem = "(none)"
            End If
        End If

        ' Same matching for the fifth starter spot, writing only to editNAME5.
        If OLstarter5.Text = OL1 Then
            ' Starter 5 is the last spot matched. After its selection is set, no step in this
            ' method changes any list's items or selection again.
            Select Case OL1run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL1pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' editNAME5 receives slot 1's string here. Which list gets a selection depends only on
            ' the starter being tested, never on the slot matched.
            editNAME5.SelectedItem = OL1name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter5.Text = OL2 Then
            Select Case OL2run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL2pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME5.SelectedItem = OL2name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter5.Text = OL3 Then
            Select Case OL3run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL3pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME5.SelectedItem = OL3name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter5.Text = OL4 Then
            Select Case OL4run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL4pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME5.SelectedItem = OL4name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter5.Text = OL5 Then
            Select Case OL5run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL5pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' When starter 5 matches slot 5, the scores come from OL5run and OL5pass, the same
            ' controls used for slot 5's entries above.
            editNAME5.SelectedItem = OL5name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter5.Text = OL6 Then
            Select Case OL6run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL6pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME5.SelectedItem = OL6name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter5.Text = OL7 Then
            Select Case OL7run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL7pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            editNAME5.SelectedItem = OL7name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        ElseIf OLstarter5.Text = OL8 Then
            Select Case OL8run.SelectedIndex
                Case 0
                    olrun = 1
                Case 1
                    olrun = 0
                Case Else
                    olrun = -1
            End Select
            Select Case OL8pass.SelectedIndex
                Case 0
                    olpass = 1
                Case 1
                    olpass = 0
                Case Else
                    olpass = -1
            End Select
            ' If slot 8's name was too short to be listed, this string matches no entry in
            ' editNAME5, and the spot is left without "(none)" being selected.
            editNAME5.SelectedItem = OL8name.Text & " [" & olrun & "/" & olpass & " (R/P)]"
        Else
            ' editNAME5 still holds "(none)" here, so the fallback can always select it.
            If editNAME5.Items.Count > 0 Then
                editNAME5.SelectedItem = "(none)"
            End If
        End If
        ' The lists and position labels are shown only after every list is filled and preselected,
        ' so each spot appears with its current holder already chosen.
        editNAME1.Visible = True
        ' Each list is shown together with its position label, in pairs from 1 to 5. The starter
        ' controls themselves are not hidden or shown here.
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
        editNAME3.Visible = True
        editPOS3.Visible = True
        editNAME4.Visible = True
        editPOS4.Visible = True
        editNAME5.Visible = True
        editPOS5.Visible = True
    End Sub

End Class
