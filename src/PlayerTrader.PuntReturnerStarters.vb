Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills both punt-return pickers from the active team record and preselects the players now
    ''' shown in the two slots. Both pickers get the identical list, so the same player may be
    ''' chosen for both.
    ''' </summary>
    Private Sub PRstarter1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PRstarter1.DoubleClick
        Cleardepth()
        ' Both captions are fixed strings that are the same for either save kind. Only editPOS1
        ' and editPOS2 are set, while the linebacker handler fills four.
        editPOS1.Text = "PR A"
        editPOS2.Text = "PR B"

        ' Clearing first stops repeated double-clicks from stacking duplicate entries. With the
        ' items gone, neither picker has a selection until one is set below.
        editNAME1.Items.Clear()
        ' Only the first two pickers are emptied. This handler neither clears nor shows editNAME3
        ' or editNAME4, so their contents are left as they were.
        editNAME2.Items.Clear()

        ' saveisV picks vraw, otherwise hraw. Both branches read the same field indices, so any
        ' index change in one branch must be mirrored in the other.
        If saveisV Then
            ' The name fields are kept so they can be compared with the slot text further down.
            ' Backs sit 11 apart from 60 to 104, and receivers 11 apart from 115 to 192. Their
            ' bracketed field lies 8 after the name, e.g. 60 → 68 and 115 → 123.
            Dim sp1h As String = vraw(60)
            ' Back n is read from 60 + 11 × (n − 1). For example, the fifth back is at 60 + 44 =
            ' 104, and its bracketed field is at 104 + 8 = 112.
            Dim sp2h As String = vraw(71)
            Dim sp3h As String = vraw(82)
            Dim sp4h As String = vraw(93)
            Dim sp5h As String = vraw(104)
            ' Receiver n is read from 115 + 11 × (n − 1). For example, the eighth receiver is at
            ' 115 + 77 = 192, and its bracketed field is at 200.
            Dim wr1h As String = vraw(115)
            Dim wr2h As String = vraw(126)
            Dim wr3h As String = vraw(137)
            Dim wr4h As String = vraw(148)
            Dim wr5h As String = vraw(159)
            Dim wr6h As String = vraw(170)
            Dim wr7h As String = vraw(181)
            Dim wr8h As String = vraw(192)
            ' These entries sit 9 apart, from 268 to 313. Their bracketed field lies 6 after the
            ' name, e.g. 268 → 274 and 313 → 319.
            Dim db1h As String = vraw(268)
            ' Entry n in this group is read from 268 + 9 × (n − 1). For example, the sixth is at
            ' 268 + 45 = 313.
            Dim db2h As String = vraw(277)
            Dim db3h As String = vraw(286)
            Dim db4h As String = vraw(295)
            Dim db5h As String = vraw(304)
            Dim db6h As String = vraw(313)
            ' Kicker and punter entries sit 5 apart, from 203 to 218. Their bracketed field lies 2
            ' after the name, e.g. 203 → 205 and 218 → 220.
            Dim k1 As String = vraw(203)
            Dim k2 As String = vraw(208)
            Dim p1 As String = vraw(213)
            Dim p2 As String = vraw(218)

            ' Fields 10–12 give the text colour and fields 7–9 the background, read as red, green
            ' and blue. Each value is converted to Integer at run time, so a non-numeric field
            ' throws. Color.FromArgb also throws ArgumentException for any component outside
            ' 0–255. Both slots always get the same two colours.
            PRstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            PRstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            ' The caption text and the cleared lists are already in place at this point. If
            ' vraw(8) held 300, PRstarter1 would keep its new text colour, its background
            ' assignment would throw, and both pickers would end up empty and unselected.
            PRstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            PRstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            ' An entry is listed only when its name has at least two characters. Shorter names are
            ' treated as empty slots and never appear in either picker. They also cannot be
            ' preselected, because the rebuilt string below would not be in the list.
            If vraw(203).Length > 1 Then
                ' Item text is the name followed by a bracketed field, with " WR" or " RB"
                ' appended for receivers and backs. The preselection code below rebuilds these
                ' exact strings, so a format change here must be made there too.
                editNAME1.Items.Add(vraw(203) & " [" & vraw(205) & "]")
                ' Every add goes to both pickers in the same order, so the two lists always hold
                ' identical items at identical indices.
                editNAME2.Items.Add(vraw(203) & " [" & vraw(205) & "]")
            End If
            ' The second kick entry pairs 208 with 210. A name "Lee" with the field "71" becomes
            ' the item "Lee [71]".
            If vraw(208).Length > 1 Then
                editNAME1.Items.Add(vraw(208) & " [" & vraw(210) & "]")
                editNAME2.Items.Add(vraw(208) & " [" & vraw(210) & "]")
            End If
            ' When all 23 names are present, the four kick and punt items take indices 0 to 3 in
            ' each list.
            If vraw(213).Length > 1 Then
                editNAME1.Items.Add(vraw(213) & " [" & vraw(215) & "]")
                editNAME2.Items.Add(vraw(213) & " [" & vraw(215) & "]")
            End If
            If vraw(218).Length > 1 Then
                editNAME1.Items.Add(vraw(218) & " [" & vraw(220) & "]")
                editNAME2.Items.Add(vraw(218) & " [" & vraw(220) & "]")
            End If
            ' Defensive items use the same suffix-free form as the kick and punt items. A
            ' defensive entry and a kick entry with equal name and field therefore produce
            ' identical text, and selecting that text finds the earlier, kick one.
            If vraw(268).Length > 1 Then
                editNAME1.Items.Add(vraw(268) & " [" & vraw(274) & "]")
                editNAME2.Items.Add(vraw(268) & " [" & vraw(274) & "]")
            End If
            If vraw(277).Length > 1 Then
                editNAME1.Items.Add(vraw(277) & " [" & vraw(283) & "]")
                editNAME2.Items.Add(vraw(277) & " [" & vraw(283) & "]")
            End If
            If vraw(286).Length > 1 Then
                editNAME1.Items.Add(vraw(286) & " [" & vraw(292) & "]")
                editNAME2.Items.Add(vraw(286) & " [" & vraw(292) & "]")
            End If
            ' Each defensive entry skips its own slot when the name is short. The items after it
            ' move up, so indices in the list are not fixed per entry.
            If vraw(295).Length > 1 Then
                editNAME1.Items.Add(vraw(295) & " [" & vraw(301) & "]")
                editNAME2.Items.Add(vraw(295) & " [" & vraw(301) & "]")
            End If
            If vraw(304).Length > 1 Then
                editNAME1.Items.Add(vraw(304) & " [" & vraw(310) & "]")
                editNAME2.Items.Add(vraw(304) & " [" & vraw(310) & "]")
            End If
            If vraw(313).Length > 1 Then
                editNAME1.Items.Add(vraw(313) & " [" & vraw(319) & "]")
                editNAME2.Items.Add(vraw(313) & " [" & vraw(319) & "]")
            End If
            ' Receiver items put " WR" inside the bracket. For example, "Lee" with "71" gives "Lee
            ' [71 WR]", which never equals a suffix-free item with the same name and field.
            If vraw(115).Length > 1 Then
                editNAME1.Items.Add(vraw(115) & " [" & vraw(123) & " WR]")
                editNAME2.Items.Add(vraw(115) & " [" & vraw(123) & " WR]")
            End If
            If vraw(126).Length > 1 Then
                editNAME1.Items.Add(vraw(126) & " [" & vraw(134) & " WR]")
                editNAME2.Items.Add(vraw(126) & " [" & vraw(134) & " WR]")
            End If
            If vraw(137).Length > 1 Then
                editNAME1.Items.Add(vraw(137) & " [" & vraw(145) & " WR]")
                editNAME2.Items.Add(vraw(137) & " [" & vraw(145) & " WR]")
            End If
            If vraw(148).Length > 1 Then
                editNAME1.Items.Add(vraw(148) & " [" & vraw(156) & " WR]")
                editNAME2.Items.Add(vraw(148) & " [" & vraw(156) & " WR]")
            End If
            ' When every earlier slot is filled, the eight receivers take indices 10 to 17 (4 kick
            ' and punt items plus 6 defensive items come first).
            If vraw(159).Length > 1 Then
                editNAME1.Items.Add(vraw(159) & " [" & vraw(167) & " WR]")
                editNAME2.Items.Add(vraw(159) & " [" & vraw(167) & " WR]")
            End If
            If vraw(170).Length > 1 Then
                editNAME1.Items.Add(vraw(170) & " [" & vraw(178) & " WR]")
                editNAME2.Items.Add(vraw(170) & " [" & vraw(178) & " WR]")
            End If
            If vraw(181).Length > 1 Then
                editNAME1.Items.Add(vraw(181) & " [" & vraw(189) & " WR]")
                editNAME2.Items.Add(vraw(181) & " [" & vraw(189) & " WR]")
            End If
            If vraw(192).Length > 1 Then
                editNAME1.Items.Add(vraw(192) & " [" & vraw(200) & " WR]")
                editNAME2.Items.Add(vraw(192) & " [" & vraw(200) & " WR]")
            End If
            ' Backs are the last players added, taking indices 18 to 22 when every slot is filled.
            ' If two back names are short, "(none)" moves up to index 21.
            If vraw(60).Length > 1 Then
                editNAME1.Items.Add(vraw(60) & " [" & vraw(68) & " RB]")
                editNAME2.Items.Add(vraw(60) & " [" & vraw(68) & " RB]")
            End If
            If vraw(71).Length > 1 Then
                editNAME1.Items.Add(vraw(71) & " [" & vraw(79) & " RB]")
                editNAME2.Items.Add(vraw(71) & " [" & vraw(79) & " RB]")
            End If
            If vraw(82).Length > 1 Then
                editNAME1.Items.Add(vraw(82) & " [" & vraw(90) & " RB]")
                editNAME2.Items.Add(vraw(82) & " [" & vraw(90) & " RB]")
            End If
            If vraw(93).Length > 1 Then
                editNAME1.Items.Add(vraw(93) & " [" & vraw(101) & " RB]")
                editNAME2.Items.Add(vraw(93) & " [" & vraw(101) & " RB]")
            End If
            If vraw(104).Length > 1 Then
                editNAME1.Items.Add(vraw(104) & " [" & vraw(112) & " RB]")
                editNAME2.Items.Add(vraw(104) & " [" & vraw(112) & " RB]")
            End If

            ' "(none)" is added after every player, so it always ends the list. It is the choice
            ' preselected when a slot's text matches no name in the chain.
            editNAME1.Items.Add("(none)")
            ' Because "(none)" is always the final item, the Else branches and the SelectedIndex
            ' check after the If block can always select it.
            editNAME2.Items.Add("(none)")

            ' The slot text is matched against the names in a fixed order: backs, receivers,
            ' defensive entries, kickers, then punters. The first match wins, so when two entries
            ' share a name the earlier one in this chain is preselected. This order differs from
            ' the order the list was filled in.
            If PRstarter1.Text = sp1h Then
                ' SelectedItem only finds an entry when this string equals the added item text
                ' exactly, including the bracket, the spacing and the " RB" or " WR" suffix.
                editNAME1.SelectedItem = vraw(60) & " [" & vraw(68) & " RB]"
            ElseIf PRstarter1.Text = sp2h Then
                ' When the rebuilt string is in neither list, no item becomes selected here. The
                ' list was just cleared, so the picker stays unselected until the check after the
                ' If block.
                editNAME1.SelectedItem = vraw(71) & " [" & vraw(79) & " RB]"
            ElseIf PRstarter1.Text = sp3h Then
                editNAME1.SelectedItem = vraw(82) & " [" & vraw(90) & " RB]"
            ElseIf PRstarter1.Text = sp4h Then
                editNAME1.SelectedItem = vraw(93) & " [" & vraw(101) & " RB]"
            ElseIf PRstarter1.Text = sp5h Then
                ' The fifth back is rebuilt from 104 and 112, the same pair used when its item was
                ' added.
                editNAME1.SelectedItem = vraw(104) & " [" & vraw(112) & " RB]"
            ElseIf PRstarter1.Text = wr1h Then
                ' Receivers are tried only after all five backs fail to match. A receiver whose
                ' name equals a back's name is therefore never preselected by this chain.
                editNAME1.SelectedItem = vraw(115) & " [" & vraw(123) & " WR]"
            ElseIf PRstarter1.Text = wr2h Then
                editNAME1.SelectedItem = vraw(126) & " [" & vraw(134) & " WR]"
            ElseIf PRstarter1.Text = wr3h Then
                editNAME1.SelectedItem = vraw(137) & " [" & vraw(145) & " WR]"
            ElseIf PRstarter1.Text = wr4h Then
                editNAME1.SelectedItem = vraw(148) & " [" & vraw(156) & " WR]"
            ElseIf PRstarter1.Text = wr5h Then
                editNAME1.SelectedItem = vraw(159) & " [" & vraw(167) & " WR]"
            ElseIf PRstarter1.Text = wr6h Then
                editNAME1.SelectedItem = vraw(170) & " [" & vraw(178) & " WR]"
            ElseIf PRstarter1.Text = wr7h Then
                editNAME1.SelectedItem = vraw(181) & " [" & vraw(189) & " WR]"
            ElseIf PRstarter1.Text = wr8h Then
                ' The eighth receiver is rebuilt from 192 and 200, the last receiver pair in the
                ' layout.
                editNAME1.SelectedItem = vraw(192) & " [" & vraw(200) & " WR]"
            ElseIf PRstarter1.Text = db1h Then
                ' Defensive entries are rebuilt with no suffix, matching the form used when they
                ' were listed.
                editNAME1.SelectedItem = vraw(268) & " [" & vraw(274) & "]"
            ElseIf PRstarter1.Text = db2h Then
                editNAME1.SelectedItem = vraw(277) & " [" & vraw(283) & "]"
            ElseIf PRstarter1.Text = db3h Then
                editNAME1.SelectedItem = vraw(286) & " [" & vraw(292) & "]"
            ElseIf PRstarter1.Text = db4h Then
                editNAME1.SelectedItem = vraw(295) & " [" & vraw(301) & "]"
            ElseIf PRstarter1.Text = db5h Then
                editNAME1.SelectedItem = vraw(304) & " [" & vraw(310) & "]"
            ElseIf PRstarter1.Text = db6h Then
                editNAME1.SelectedItem = vraw(313) & " [" & vraw(319) & "]"
            ElseIf PRstarter1.Text = k1 Then
                ' A kick entry is preselected only when no back, receiver or defensive name equals
                ' the slot text.
                editNAME1.SelectedItem = vraw(203) & " [" & vraw(205) & "]"
            ElseIf PRstarter1.Text = k2 Then
                editNAME1.SelectedItem = vraw(208) & " [" & vraw(210) & "]"
            ElseIf PRstarter1.Text = p1 Then
                editNAME1.SelectedItem = vraw(213) & " [" & vraw(215) & "]"
            ElseIf PRstarter1.Text = p2 Then
                ' The second punter is the last name tried. A slot text that passes this test is
                ' resolved here, and any other text falls through to the Else.
                editNAME1.SelectedItem = vraw(218) & " [" & vraw(220) & "]"
            Else
                ' Items.Count is at least 1 here because "(none)" was added just above, so this
                ' test never fails in the shown flow.
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If

            ' The second slot is matched independently of the first, so both slots can resolve to
            ' the same player. They can also both fall back to "(none)".
            If PRstarter2.Text = sp1h Then
                ' This chain uses the same captured names as the first slot's chain. The same text
                ' therefore resolves to the same item text in both pickers.
                editNAME2.SelectedItem = vraw(60) & " [" & vraw(68) & " RB]"
            ElseIf PRstarter2.Text = sp2h Then
                editNAME2.SelectedItem = vraw(71) & " [" & vraw(79) & " RB]"
            ElseIf PRstarter2.Text = sp3h Then
                editNAME2.SelectedItem = vraw(82) & " [" & vraw(90) & " RB]"
            ElseIf PRstarter2.Text = sp4h Then
                editNAME2.SelectedItem = vraw(93) & " [" & vraw(101) & " RB]"
            ElseIf PRstarter2.Text = sp5h Then
                editNAME2.SelectedItem = vraw(104) & " [" & vraw(112) & " RB]"
            ElseIf PRstarter2.Text = wr1h Then
                editNAME2.SelectedItem = vraw(115) & " [" & vraw(123) & " WR]"
            ElseIf PRstarter2.Text = wr2h Then
                editNAME2.SelectedItem = vraw(126) & " [" & vraw(134) & " WR]"
            ElseIf PRstarter2.Text = wr3h Then
                editNAME2.SelectedItem = vraw(137) & " [" & vraw(145) & " WR]"
            ElseIf PRstarter2.Text = wr4h Then
                editNAME2.SelectedItem = vraw(148) & " [" & vraw(156) & " WR]"
            ElseIf PRstarter2.Text = wr5h Then
                editNAME2.SelectedItem = vraw(159) & " [" & vraw(167) & " WR]"
            ElseIf PRstarter2.Text = wr6h Then
                editNAME2.SelectedItem = vraw(170) & " [" & vraw(178) & " WR]"
            ElseIf PRstarter2.Text = wr7h Then
                editNAME2.SelectedItem = vraw(181) & " [" & vraw(189) & " WR]"
            ElseIf PRstarter2.Text = wr8h Then
                ' As in the first chain, a receiver is reached only after all five back names fail
                ' to match.
                editNAME2.SelectedItem = vraw(192) & " [" & vraw(200) & " WR]"
            ElseIf PRstarter2.Text = db1h Then
                editNAME2.SelectedItem = vraw(268) & " [" & vraw(274) & "]"
            ElseIf PRstarter2.Text = db2h Then
                editNAME2.SelectedItem = vraw(277) & " [" & vraw(283) & "]"
            ElseIf PRstarter2.Text = db3h Then
                editNAME2.SelectedItem = vraw(286) & " [" & vraw(292) & "]"
            ElseIf PRstarter2.Text = db4h Then
                editNAME2.SelectedItem = vraw(295) & " [" & vraw(301) & "]"
            ElseIf PRstarter2.Text = db5h Then
                editNAME2.SelectedItem = vraw(304) & " [" & vraw(310) & "]"
            ElseIf PRstarter2.Text = db6h Then
                editNAME2.SelectedItem = vraw(313) & " [" & vraw(319) & "]"
            ElseIf PRstarter2.Text = k1 Then
                ' Kick and punt names are again tried last, after every back, receiver and
                ' defensive entry.
                editNAME2.SelectedItem = vraw(203) & " [" & vraw(205) & "]"
            ElseIf PRstarter2.Text = k2 Then
                editNAME2.SelectedItem = vraw(208) & " [" & vraw(210) & "]"
            ElseIf PRstarter2.Text = p1 Then
                editNAME2.SelectedItem = vraw(213) & " [" & vraw(215) & "]"
            ElseIf PRstarter2.Text = p2 Then
                editNAME2.SelectedItem = vraw(218) & " [" & vraw(220) & "]"
            Else
                ' As for the first slot, this count test cannot fail because "(none)" is already
                ' in the list.
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
        Else

            ' Same field layout, listing order and matching order as the vraw branch.
            Dim sp1 As String = hraw(60)
            Dim sp2 As String = hraw(71)
            Dim sp3 As String = hraw(82)
            Dim sp4 As String = hraw(93)
            Dim sp5 As String = hraw(104)
            Dim wr1 As String = hraw(115)
            Dim wr2 As String = hraw(126)
            Dim wr3 As String = hraw(137)
            Dim wr4 As String = hraw(148)
            Dim wr5 As String = hraw(159)
            Dim wr6 As String = hraw(170)
            Dim wr7 As String = hraw(181)
            Dim wr8 As String = hraw(192)
            ' Defensive entries again start at 268 and step by 9, ending at 313.
            Dim db1 As String = hraw(268)
            Dim db2 As String = hraw(277)
            Dim db3 As String = hraw(286)
            Dim db4 As String = hraw(295)
            Dim db5 As String = hraw(304)
            Dim db6 As String = hraw(313)
            ' Kick names are at 203 and 208 and punt names at 213 and 218, each with its bracketed
            ' field two entries later.
            Dim kick1 As String = hraw(203)
            Dim kick2 As String = hraw(208)
            Dim punt1 As String = hraw(213)
            Dim punt2 As String = hraw(218)

            ' Same colour fields as the vraw branch, taken from hraw instead. The same 0–255 limit
            ' applies.
            PRstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            ' If any colour assignment here throws, the handler ends before any hraw item is
            ' added, so both pickers stay empty.
            PRstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            PRstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            PRstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            ' The listing order is kick and punt, then defensive, receivers and backs, exactly as
            ' in the vraw branch. Item positions are therefore the same whichever array is loaded.
            If hraw(203).Length > 1 Then
                editNAME1.Items.Add(hraw(203) & " [" & hraw(205) & "]")
                editNAME2.Items.Add(hraw(203) & " [" & hraw(205) & "]")
            End If
            If hraw(208).Length > 1 Then
                editNAME1.Items.Add(hraw(208) & " [" & hraw(210) & "]")
                editNAME2.Items.Add(hraw(208) & " [" & hraw(210) & "]")
            End If
            If hraw(213).Length > 1 Then
                editNAME1.Items.Add(hraw(213) & " [" & hraw(215) & "]")
                editNAME2.Items.Add(hraw(213) & " [" & hraw(215) & "]")
            End If
            If hraw(218).Length > 1 Then
                editNAME1.Items.Add(hraw(218) & " [" & hraw(220) & "]")
                editNAME2.Items.Add(hraw(218) & " [" & hraw(220) & "]")
            End If
            ' The first defensive entry pairs 268 with 274, six entries after the name.
            If hraw(268).Length > 1 Then
                editNAME1.Items.Add(hraw(268) & " [" & hraw(274) & "]")
                editNAME2.Items.Add(hraw(268) & " [" & hraw(274) & "]")
            End If
            If hraw(277).Length > 1 Then
                editNAME1.Items.Add(hraw(277) & " [" & hraw(283) & "]")
                editNAME2.Items.Add(hraw(277) & " [" & hraw(283) & "]")
            End If
            If hraw(286).Length > 1 Then
                editNAME1.Items.Add(hraw(286) & " [" & hraw(292) & "]")
                editNAME2.Items.Add(hraw(286) & " [" & hraw(292) & "]")
            End If
            If hraw(295).Length > 1 Then
                editNAME1.Items.Add(hraw(295) & " [" & hraw(301) & "]")
                editNAME2.Items.Add(hraw(295) & " [" & hraw(301) & "]")
            End If
            If hraw(304).Length > 1 Then
                editNAME1.Items.Add(hraw(304) & " [" & hraw(310) & "]")
                editNAME2.Items.Add(hraw(304) & " [" & hraw(310) & "]")
            End If
            If hraw(313).Length > 1 Then
                editNAME1.Items.Add(hraw(313) & " [" & hraw(319) & "]")
                editNAME2.Items.Add(hraw(313) & " [" & hraw(319) & "]")
            End If
            ' The first receiver pairs 115 with 123, giving an item such as "Lee [71 WR]".
            If hraw(115).Length > 1 Then
                editNAME1.Items.Add(hraw(115) & " [" & hraw(123) & " WR]")
                editNAME2.Items.Add(hraw(115) & " [" & hraw(123) & " WR]")
            End If
            If hraw(126).Length > 1 Then
                editNAME1.Items.Add(hraw(126) & " [" & hraw(134) & " WR]")
                editNAME2.Items.Add(hraw(126) & " [" & hraw(134) & " WR]")
            End If
            If hraw(137).Length > 1 Then
                editNAME1.Items.Add(hraw(137) & " [" & hraw(145) & " WR]")
                editNAME2.Items.Add(hraw(137) & " [" & hraw(145) & " WR]")
            End If
            If hraw(148).Length > 1 Then
                editNAME1.Items.Add(hraw(148) & " [" & hraw(156) & " WR]")
                editNAME2.Items.Add(hraw(148) & " [" & hraw(156) & " WR]")
            End If
            If hraw(159).Length > 1 Then
                editNAME1.Items.Add(hraw(159) & " [" & hraw(167) & " WR]")
                editNAME2.Items.Add(hraw(159) & " [" & hraw(167) & " WR]")
            End If
            If hraw(170).Length > 1 Then
                editNAME1.Items.Add(hraw(170) & " [" & hraw(178) & " WR]")
                editNAME2.Items.Add(hraw(170) & " [" & hraw(178) & " WR]")
            End If
            If hraw(181).Length > 1 Then
                editNAME1.Items.Add(hraw(181) & " [" & hraw(189) & " WR]")
                editNAME2.Items.Add(hraw(181) & " [" & hraw(189) & " WR]")
            End If
            If hraw(192).Length > 1 Then
                editNAME1.Items.Add(hraw(192) & " [" & hraw(200) & " WR]")
                editNAME2.Items.Add(hraw(192) & " [" & hraw(200) & " WR]")
            End If
            ' The first back pairs 60 with 68. Backs are again the last players listed before
            ' "(none)".
            If hraw(60).Length > 1 Then
                editNAME1.Items.Add(hraw(60) & " [" & hraw(68) & " RB]")
                editNAME2.Items.Add(hraw(60) & " [" & hraw(68) & " RB]")
            End If
            If hraw(71).Length > 1 Then
                editNAME1.Items.Add(hraw(71) & " [" & hraw(79) & " RB]")
                editNAME2.Items.Add(hraw(71) & " [" & hraw(79) & " RB]")
            End If
            If hraw(82).Length > 1 Then
                editNAME1.Items.Add(hraw(82) & " [" & hraw(90) & " RB]")
                editNAME2.Items.Add(hraw(82) & " [" & hraw(90) & " RB]")
            End If
            If hraw(93).Length > 1 Then
                editNAME1.Items.Add(hraw(93) & " [" & hraw(101) & " RB]")
                editNAME2.Items.Add(hraw(93) & " [" & hraw(101) & " RB]")
            End If
            If hraw(104).Length > 1 Then
                editNAME1.Items.Add(hraw(104) & " [" & hraw(112) & " RB]")
                editNAME2.Items.Add(hraw(104) & " [" & hraw(112) & " RB]")
            End If

            ' As in the vraw branch, "(none)" is added after every player, so the fallback
            ' selections can always find it.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")

            ' The hraw chain keeps the vraw matching order: backs, receivers, defensive entries,
            ' kick names, then punt names.
            If PRstarter1.Text = sp1 Then
                editNAME1.SelectedItem = hraw(60) & " [" & hraw(68) & " RB]"
            ElseIf PRstarter1.Text = sp2 Then
                editNAME1.SelectedItem = hraw(71) & " [" & hraw(79) & " RB]"
            ElseIf PRstarter1.Text = sp3 Then
                editNAME1.SelectedItem = hraw(82) & " [" & hraw(90) & " RB]"
            ElseIf PRstarter1.Text = sp4 Then
                editNAME1.SelectedItem = hraw(93) & " [" & hraw(101) & " RB]"
            ElseIf PRstarter1.Text = sp5 Then
                editNAME1.SelectedItem = hraw(104) & " [" & hraw(112) & " RB]"
            ElseIf PRstarter1.Text = wr1 Then
                editNAME1.SelectedItem = hraw(115) & " [" & hraw(123) & " WR]"
            ElseIf PRstarter1.Text = wr2 Then
                editNAME1.SelectedItem = hraw(126) & " [" & hraw(134) & " WR]"
            ElseIf PRstarter1.Text = wr3 Then
                editNAME1.SelectedItem = hraw(137) & " [" & hraw(145) & " WR]"
            ElseIf PRstarter1.Text = wr4 Then
                editNAME1.SelectedItem = hraw(148) & " [" & hraw(156) & " WR]"
            ElseIf PRstarter1.Text = wr5 Then
                editNAME1.SelectedItem = hraw(159) & " [" & hraw(167) & " WR]"
            ElseIf PRstarter1.Text = wr6 Then
                editNAME1.SelectedItem = hraw(170) & " [" & hraw(178) & " WR]"
            ElseIf PRstarter1.Text = wr7 Then
                editNAME1.SelectedItem = hraw(181) & " [" & hraw(189) & " WR]"
            ElseIf PRstarter1.Text = wr8 Then
                ' The eighth receiver is rebuilt from 192 and 200 to match its listed item.
                editNAME1.SelectedItem = hraw(192) & " [" & hraw(200) & " WR]"
            ElseIf PRstarter1.Text = db1 Then
                editNAME1.SelectedItem = hraw(268) & " [" & hraw(274) & "]"
            ElseIf PRstarter1.Text = db2 Then
                editNAME1.SelectedItem = hraw(277) & " [" & hraw(283) & "]"
            ElseIf PRstarter1.Text = db3 Then
                editNAME1.SelectedItem = hraw(286) & " [" & hraw(292) & "]"
            ElseIf PRstarter1.Text = db4 Then
                editNAME1.SelectedItem = hraw(295) & " [" & hraw(301) & "]"
            ElseIf PRstarter1.Text = db5 Then
                editNAME1.SelectedItem = hraw(304) & " [" & hraw(310) & "]"
            ElseIf PRstarter1.Text = db6 Then
                ' The sixth defensive entry is rebuilt from 313 and 319, with no suffix.
                editNAME1.SelectedItem = hraw(313) & " [" & hraw(319) & "]"
            ElseIf PRstarter1.Text = kick1 Then
                editNAME1.SelectedItem = hraw(203) & " [" & hraw(205) & "]"
            ElseIf PRstarter1.Text = kick2 Then
                editNAME1.SelectedItem = hraw(208) & " [" & hraw(210) & "]"
            ElseIf PRstarter1.Text = punt1 Then
                editNAME1.SelectedItem = hraw(213) & " [" & hraw(215) & "]"
            ElseIf PRstarter1.Text = punt2 Then
                ' The second punt name is the last one tried before the "(none)" fallback.
                editNAME1.SelectedItem = hraw(218) & " [" & hraw(220) & "]"
            Else
                ' "(none)" is already in the list here, so this check always succeeds.
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If

            ' The second slot is matched on its own, so both slots may resolve to the same player
            ' or both to "(none)".
            If PRstarter2.Text = sp1 Then
                editNAME2.SelectedItem = hraw(60) & " [" & hraw(68) & " RB]"
            ElseIf PRstarter2.Text = sp2 Then
                editNAME2.SelectedItem = hraw(71) & " [" & hraw(79) & " RB]"
            ElseIf PRstarter2.Text = sp3 Then
                editNAME2.SelectedItem = hraw(82) & " [" & hraw(90) & " RB]"
            ElseIf PRstarter2.Text = sp4 Then
                editNAME2.SelectedItem = hraw(93) & " [" & hraw(101) & " RB]"
            ElseIf PRstarter2.Text = sp5 Then
                editNAME2.SelectedItem = hraw(104) & " [" & hraw(112) & " RB]"
            ElseIf PRstarter2.Text = wr1 Then
                editNAME2.SelectedItem = hraw(115) & " [" & hraw(123) & " WR]"
            ElseIf PRstarter2.Text = wr2 Then
                editNAME2.SelectedItem = hraw(126) & " [" & hraw(134) & " WR]"
            ElseIf PRstarter2.Text = wr3 Then
                editNAME2.SelectedItem = hraw(137) & " [" & hraw(145) & " WR]"
            ElseIf PRstarter2.Text = wr4 Then
                editNAME2.SelectedItem = hraw(148) & " [" & hraw(156) & " WR]"
            ElseIf PRstarter2.Text = wr5 Then
                editNAME2.SelectedItem = hraw(159) & " [" & hraw(167) & " WR]"
            ElseIf PRstarter2.Text = wr6 Then
                editNAME2.SelectedItem = hraw(170) & " [" & hraw(178) & " WR]"
            ElseIf PRstarter2.Text = wr7 Then
                editNAME2.SelectedItem = hraw(181) & " [" & hraw(189) & " WR]"
            ElseIf PRstarter2.Text = wr8 Then
                ' The receiver branches are reached only when no back name matched the second
                ' slot's text.
                editNAME2.SelectedItem = hraw(192) & " [" & hraw(200) & " WR]"
            ElseIf PRstarter2.Text = db1 Then
                editNAME2.SelectedItem = hraw(268) & " [" & hraw(274) & "]"
            ElseIf PRstarter2.Text = db2 Then
                editNAME2.SelectedItem = hraw(277) & " [" & hraw(283) & "]"
            ElseIf PRstarter2.Text = db3 Then
                editNAME2.SelectedItem = hraw(286) & " [" & hraw(292) & "]"
            ElseIf PRstarter2.Text = db4 Then
                editNAME2.SelectedItem = hraw(295) & " [" & hraw(301) & "]"
            ElseIf PRstarter2.Text = db5 Then
                editNAME2.SelectedItem = hraw(304) & " [" & hraw(310) & "]"
            ElseIf PRstarter2.Text = db6 Then
                editNAME2.SelectedItem = hraw(313) & " [" & hraw(319) & "]"
            ElseIf PRstarter2.Text = kick1 Then
                editNAME2.SelectedItem = hraw(203) & " [" & hraw(205) & "]"
            ElseIf PRstarter2.Text = kick2 Then
                editNAME2.SelectedItem = hraw(208) & " [" & hraw(210) & "]"
            ElseIf PRstarter2.Text = punt1 Then
                editNAME2.SelectedItem = hraw(213) & " [" & hraw(215) & "]"
            ElseIf PRstarter2.Text = punt2 Then
                ' The second punt name ends this chain as well, and the Else selects "(none)" for
                ' any text not matched.
                editNAME2.SelectedItem = hraw(218) & " [" & hraw(220) & "]"
            Else
                ' The count is at least 1 because "(none)" was added before matching began.
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
        End If
        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
        ' These checks sit after the If block and cover both branches. Neither branch needs its
        ' own repair for a name that matched but was never listed.
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
        ' The captions and pickers are shown only after their lists and selections are in place.
        editNAME1.Visible = True
        ' There is no visibility condition here, so whenever the handler completes, both captions
        ' and both pickers are shown.
        editPOS1.Visible = True
        editNAME2.Visible = True
        ' Only the first two caption and picker pairs are made visible. Slots three and four keep
        ' whatever visibility they already had.
        editPOS2.Visible = True
    End Sub
End Class
