' Double-clicking the first kick-returner starter label opens a two-slot picker for both
' kick-returner starters, and it works entirely through controls on the form. Both combo boxes are
' rebuilt from scratch: editNAME1 serves KRstarter1 and editNAME2 serves KRstarter2. Each is
' filled with every KR, DB, WR and RB roster slot whose name is longer than one character, tagged
' with that slot's kr selection, followed by "(none)". Each box is then preselected by matching
' its starter label's text against the roster names, falling back to "(none)". The item strings
' are built once to fill the lists and again to select from them, so both formats must stay
' identical.
Partial Public Class TeamEditor
    Inherits Form


    ''' <summary>
    ''' Runs Cleardepth first, then captions the two edit slots, refills and preselects both lists,
    ''' and only then makes the slot controls visible. The lists are cleared on every call, so
    ''' entries from an earlier double-click are not carried over.
    ''' </summary>
    Private Sub KRstarter1_DoubleClick(sender As Object, e As EventArgs) Handles KRstarter1.DoubleClick
        Cleardepth()

        ' Slot A edits KRstarter1 and slot B edits KRstarter2, matching the label each list is
        ' preselected from further down.
        editPOS1.Text = "KR A"
        editPOS2.Text = "KR B"
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()

        ' These are snapshots of every roster name. They are used only by the label comparisons
        ' below, which are plain string equality tests against the starter labels' text.
        Dim rb1 = RB1name.Text
        Dim rb2 = RB2name.Text
        Dim rb3 = RB3name.Text
        Dim rb4 = RB4name.Text
        Dim rb5 = RB5name.Text
        Dim wr1 = WR1name.Text
        Dim wr2 = WR2name.Text
        Dim wr3 = WR3name.Text
        Dim wr4 = WR4name.Text
        Dim wr5 = WR5name.Text
        Dim wr6 = WR6name.Text
        Dim wr7 = WR7name.Text
        Dim wr8 = WR8name.Text
        Dim db1 = DB1name.Text
        Dim db2 = DB2name.Text
        Dim db3 = DB3name.Text
        Dim db4 = DB4name.Text
        Dim db5 = DB5name.Text
        Dim db6 = DB6name.Text
        Dim kr1 = KR1name.Text
        Dim kr2 = KR2name.Text
        Dim kr3 = KR3name.Text
        Dim kr4 = KR4name.Text

        ' Both starter labels take roadplayer's foreground and background colors whenever this
        ' editor is opened.
        KRstarter1.ForeColor = roadplayer.ForeColor
        KRstarter1.BackColor = roadplayer.BackColor
        KRstarter2.ForeColor = roadplayer.ForeColor
        KRstarter2.BackColor = roadplayer.BackColor

        ' A KR entry is the name followed by the kr selection in brackets, with no position tag:
        ' "Smith" with "72" selected gives "Smith [72]". The Length > 1 test skips empty and
        ' single-character names. Both lists receive the same entries in the same order: KR, then
        ' DB, WR and RB.
        If KR1name.Text.Length > 1 Then
            editNAME1.Items.Add(KR1name.Text & " [" & KR1kr.SelectedItem & "]")
            editNAME2.Items.Add(KR1name.Text & " [" & KR1kr.SelectedItem & "]")
        End If
        If KR2name.Text.Length > 1 Then
            editNAME1.Items.Add(KR2name.Text & " [" & KR2kr.SelectedItem & "]")
            editNAME2.Items.Add(KR2name.Text & " [" & KR2kr.SelectedItem & "]")
        End If
        If KR3name.Text.Length > 1 Then
            editNAME1.Items.Add(KR3name.Text & " [" & KR3kr.SelectedItem & "]")
            editNAME2.Items.Add(KR3name.Text & " [" & KR3kr.SelectedItem & "]")
        End If
        If KR4name.Text.Length > 1 Then
            editNAME1.Items.Add(KR4name.Text & " [" & KR4kr.SelectedItem & "]")
            editNAME2.Items.Add(KR4name.Text & " [" & KR4kr.SelectedItem & "]")
        End If
        ' DB entries put the position code inside the brackets, so "Smith" with "72" gives "Smith
        ' [72 DB]". The same player name listed from different position groups therefore yields
        ' distinct items. If the kr combo has no selection, & treats Nothing as empty text, giving
        ' "Smith [ DB]".
        If DB1name.Text.Length > 1 Then
            editNAME1.Items.Add(DB1name.Text & " [" & DB1kr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB1name.Text & " [" & DB1kr.SelectedItem & " DB]")
        End If
        If DB2name.Text.Length > 1 Then
            editNAME1.Items.Add(DB2name.Text & " [" & DB2kr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB2name.Text & " [" & DB2kr.SelectedItem & " DB]")
        End If
        If DB3name.Text.Length > 1 Then
            editNAME1.Items.Add(DB3name.Text & " [" & DB3kr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB3name.Text & " [" & DB3kr.SelectedItem & " DB]")
        End If
        If DB4name.Text.Length > 1 Then
            editNAME1.Items.Add(DB4name.Text & " [" & DB4kr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB4name.Text & " [" & DB4kr.SelectedItem & " DB]")
        End If
        If DB5name.Text.Length > 1 Then
            editNAME1.Items.Add(DB5name.Text & " [" & DB5kr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB5name.Text & " [" & DB5kr.SelectedItem & " DB]")
        End If
        If DB6name.Text.Length > 1 Then
            editNAME1.Items.Add(DB6name.Text & " [" & DB6kr.SelectedItem & " DB]")
            editNAME2.Items.Add(DB6name.Text & " [" & DB6kr.SelectedItem & " DB]")
        End If
        ' WR entries follow the same pattern across eight slots, each with a " WR]" tag.
        If WR1name.Text.Length > 1 Then
            editNAME1.Items.Add(WR1name.Text & " [" & WR1kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR1name.Text & " [" & WR1kr.SelectedItem & " WR]")
        End If
        If WR2name.Text.Length > 1 Then
            editNAME1.Items.Add(WR2name.Text & " [" & WR2kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR2name.Text & " [" & WR2kr.SelectedItem & " WR]")
        End If
        If WR3name.Text.Length > 1 Then
            editNAME1.Items.Add(WR3name.Text & " [" & WR3kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR3name.Text & " [" & WR3kr.SelectedItem & " WR]")
        End If
        If WR4name.Text.Length > 1 Then
            editNAME1.Items.Add(WR4name.Text & " [" & WR4kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR4name.Text & " [" & WR4kr.SelectedItem & " WR]")
        End If
        If WR5name.Text.Length > 1 Then
            editNAME1.Items.Add(WR5name.Text & " [" & WR5kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR5name.Text & " [" & WR5kr.SelectedItem & " WR]")
        End If
        If WR6name.Text.Length > 1 Then
            editNAME1.Items.Add(WR6name.Text & " [" & WR6kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR6name.Text & " [" & WR6kr.SelectedItem & " WR]")
        End If
        If WR7name.Text.Length > 1 Then
            editNAME1.Items.Add(WR7name.Text & " [" & WR7kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR7name.Text & " [" & WR7kr.SelectedItem & " WR]")
        End If
        If WR8name.Text.Length > 1 Then
            editNAME1.Items.Add(WR8name.Text & " [" & WR8kr.SelectedItem & " WR]")
            editNAME2.Items.Add(WR8name.Text & " [" & WR8kr.SelectedItem & " WR]")
        End If
        ' RB entries cover five slots, each with a " RB]" tag, and are the last roster group
        ' added.
        If RB1name.Text.Length > 1 Then
            editNAME1.Items.Add(RB1name.Text & " [" & RB1kr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB1name.Text & " [" & RB1kr.SelectedItem & " RB]")
        End If
        If RB2name.Text.Length > 1 Then
            editNAME1.Items.Add(RB2name.Text & " [" & RB2kr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB2name.Text & " [" & RB2kr.SelectedItem & " RB]")
        End If
        If RB3name.Text.Length > 1 Then
            editNAME1.Items.Add(RB3name.Text & " [" & RB3kr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB3name.Text & " [" & RB3kr.SelectedItem & " RB]")
        End If
        If RB4name.Text.Length > 1 Then
            editNAME1.Items.Add(RB4name.Text & " [" & RB4kr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB4name.Text & " [" & RB4kr.SelectedItem & " RB]")
        End If
        If RB5name.Text.Length > 1 Then
            editNAME1.Items.Add(RB5name.Text & " [" & RB5kr.SelectedItem & " RB]")
            editNAME2.Items.Add(RB5name.Text & " [" & RB5kr.SelectedItem & " RB]")
        End If

        ' "(none)" is appended after all roster entries. Both lists therefore always contain it as
        ' a fallback choice, even when no roster name qualifies.
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")

        ' The label is tested in a different order from the one used to fill the list: RB, WR, DB,
        ' then KR. The first slot whose name equals the label wins, so if the same name sits in
        ' both RB1 and KR1, the RB1 entry is selected. The selected string is rebuilt in the fill
        ' format, so any format change must be made in both places.
        If KRstarter1.Text = rb1 Then
            ' Worked case: if KRstarter1 reads "" and RB1name is empty, this branch matches.
            ' However, " [x RB]" was never added, because empty names were skipped, so nothing is
            ' selected here and the negative-index fallback further down applies.
            editNAME1.SelectedItem = RB1name.Text & " [" & RB1kr.SelectedItem & " RB]"
        ElseIf KRstarter1.Text = rb2 Then
            editNAME1.SelectedItem = RB2name.Text & " [" & RB2kr.SelectedItem & " RB]"
        ElseIf KRstarter1.Text = rb3 Then
            editNAME1.SelectedItem = RB3name.Text & " [" & RB3kr.SelectedItem & " RB]"
        ElseIf KRstarter1.Text = rb4 Then
            editNAME1.SelectedItem = RB4name.Text & " [" & RB4kr.SelectedItem & " RB]"
        ElseIf KRstarter1.Text = rb5 Then
            editNAME1.SelectedItem = RB5name.Text & " [" & RB5kr.SelectedItem & " RB]"
        ElseIf KRstarter1.Text = wr1 Then
            editNAME1.SelectedItem = WR1name.Text & " [" & WR1kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = wr2 Then
            editNAME1.SelectedItem = WR2name.Text & " [" & WR2kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = wr3 Then
            editNAME1.SelectedItem = WR3name.Text & " [" & WR3kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = wr4 Then
            editNAME1.SelectedItem = WR4name.Text & " [" & WR4kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = wr5 Then
            editNAME1.SelectedItem = WR5name.Text & " [" & WR5kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = wr6 Then
            editNAME1.SelectedItem = WR6name.Text & " [" & WR6kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = wr7 Then
            editNAME1.SelectedItem = WR7name.Text & " [" & WR7kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = wr8 Then
            editNAME1.SelectedItem = WR8name.Text & " [" & WR8kr.SelectedItem & " WR]"
        ElseIf KRstarter1.Text = db1 Then
            editNAME1.SelectedItem = DB1name.Text & " [" & DB1kr.SelectedItem & " DB]"
        ElseIf KRstarter1.Text = db2 Then
            editNAME1.SelectedItem = DB2name.Text & " [" & DB2kr.SelectedItem & " DB]"
        ElseIf KRstarter1.Text = db3 Then
            editNAME1.SelectedItem = DB3name.Text & " [" & DB3kr.SelectedItem & " DB]"
        ElseIf KRstarter1.Text = db4 Then
            editNAME1.SelectedItem = DB4name.Text & " [" & DB4kr.SelectedItem & " DB]"
        ElseIf KRstarter1.Text = db5 Then
            editNAME1.SelectedItem = DB5name.Text & " [" & DB5kr.SelectedItem & " DB]"
        ElseIf KRstarter1.Text = db6 Then
            editNAME1.SelectedItem = DB6name.Text & " [" & DB6kr.SelectedItem & " DB]"
        ElseIf KRstarter1.Text = kr1 Then
            editNAME1.SelectedItem = KR1name.Text & " [" & KR1kr.SelectedItem & "]"
        ElseIf KRstarter1.Text = kr2 Then
            editNAME1.SelectedItem = KR2name.Text & " [" & KR2kr.SelectedItem & "]"
        ElseIf KRstarter1.Text = kr3 Then
            editNAME1.SelectedItem = KR3name.Text & " [" & KR3kr.SelectedItem & "]"
        ElseIf KRstarter1.Text = kr4 Then
            editNAME1.SelectedItem = KR4name.Text & " [" & KR4kr.SelectedItem & "]"
        Else
            If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
        End If

        ' The same lookup runs for the second starter label into editNAME2. The two searches are
        ' independent, so both slots can end up showing the same player.
        If KRstarter2.Text = rb1 Then
            editNAME2.SelectedItem = RB1name.Text & " [" & RB1kr.SelectedItem & " RB]"
        ElseIf KRstarter2.Text = rb2 Then
            editNAME2.SelectedItem = RB2name.Text & " [" & RB2kr.SelectedItem & " RB]"
        ElseIf KRstarter2.Text = rb3 Then
            editNAME2.SelectedItem = RB3name.Text & " [" & RB3kr.SelectedItem & " RB]"
        ElseIf KRstarter2.Text = rb4 Then
            editNAME2.SelectedItem = RB4name.Text & " [" & RB4kr.SelectedItem & " RB]"
        ElseIf KRstarter2.Text = rb5 Then
            editNAME2.SelectedItem = RB5name.Text & " [" & RB5kr.SelectedItem & " RB]"
        ElseIf KRstarter2.Text = wr1 Then
            editNAME2.SelectedItem = WR1name.Text & " [" & WR1kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = wr2 Then
            editNAME2.SelectedItem = WR2name.Text & " [" & WR2kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = wr3 Then
            editNAME2.SelectedItem = WR3name.Text & " [" & WR3kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = wr4 Then
            editNAME2.SelectedItem = WR4name.Text & " [" & WR4kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = wr5 Then
            editNAME2.SelectedItem = WR5name.Text & " [" & WR5kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = wr6 Then
            editNAME2.SelectedItem = WR6name.Text & " [" & WR6kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = wr7 Then
            editNAME2.SelectedItem = WR7name.Text & " [" & WR7kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = wr8 Then
            editNAME2.SelectedItem = WR8name.Text & " [" & WR8kr.SelectedItem & " WR]"
        ElseIf KRstarter2.Text = db1 Then
            editNAME2.SelectedItem = DB1name.Text & " [" & DB1kr.SelectedItem & " DB]"
        ElseIf KRstarter2.Text = db2 Then
            editNAME2.SelectedItem = DB2name.Text & " [" & DB2kr.SelectedItem & " DB]"
        ElseIf KRstarter2.Text = db3 Then
            editNAME2.SelectedItem = DB3name.Text & " [" & DB3kr.SelectedItem & " DB]"
        ElseIf KRstarter2.Text = db4 Then
            editNAME2.SelectedItem = DB4name.Text & " [" & DB4kr.SelectedItem & " DB]"
        ElseIf KRstarter2.Text = db5 Then
            editNAME2.SelectedItem = DB5name.Text & " [" & DB5kr.SelectedItem & " DB]"
        ElseIf KRstarter2.Text = db6 Then
            editNAME2.SelectedItem = DB6name.Text & " [" & DB6kr.SelectedItem & " DB]"
        ElseIf KRstarter2.Text = kr1 Then
            editNAME2.SelectedItem = KR1name.Text & " [" & KR1kr.SelectedItem & "]"
        ElseIf KRstarter2.Text = kr2 Then
            editNAME2.SelectedItem = KR2name.Text & " [" & KR2kr.SelectedItem & "]"
        ElseIf KRstarter2.Text = kr3 Then
            editNAME2.SelectedItem = KR3name.Text & " [" & KR3kr.SelectedItem & "]"
        ElseIf KRstarter2.Text = kr4 Then
            editNAME2.SelectedItem = KR4name.Text & " [" & KR4kr.SelectedItem & "]"
        Else
            If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
        End If
        ' This catches assignments above that named a string not present in the list, for example
        ' a one-character name skipped by the Length > 1 test. Because the list was cleared at the
        ' start, its index is still negative, and "(none)" is selected instead.
        If editNAME1.SelectedIndex < 0 Then editNAME1.SelectedItem = "(none)"
        If editNAME2.SelectedIndex < 0 Then editNAME2.SelectedItem = "(none)"
        ' The caption labels and combo boxes are shown only after both lists are filled and
        ' preselected.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True


    End Sub


End Class
