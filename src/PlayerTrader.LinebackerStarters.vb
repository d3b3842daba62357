' Fills the linebacker depth editor when the first linebacker starter label is double-clicked. The
' handler calls Cleardepth and labels four position fields "LB". It then picks vraw or hraw
' according to saveisV and reads six candidate player slots from that array. Every usable name
' goes into all four name combo boxes, followed by a trailing "(none)" entry. Each box is then
' preselected to match the text currently shown on its LBstarter label, with "(none)" as the
' fallback. All four starter labels are recoloured from the same array, and the fourth editor pair
' is made visible only when LBstarter4 is visible.
Partial Public Class PlayerTrader
    Inherits Form

    ''' <summary>
    ''' Although it is wired only to LBstarter1, the handler rebuilds the editors for all four
    ''' starter labels at once, so the four combo boxes and position fields are shared by the
    ''' starters. Any change to the slot layout must be made in both branches below, which differ
    ''' only in the source array.
    ''' </summary>
    Private Sub LBstarter1_DoubleClick(sender As Object, e As EventArgs) Handles LBstarter1.DoubleClick

        ' Cleardepth is called before any field below is written, so the values set afterwards
        ' come after whatever it resets.
        Cleardepth()

        editPOS1.Text = "LB"
        editPOS2.Text = "LB"
        editPOS3.Text = "LB"
        editPOS4.Text = "LB"
        ' Clearing the items also drops any previous selection, so every box starts with
        ' SelectedIndex -1. The fallback checks after the matching step rely on that.
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        editNAME4.Items.Clear()

        ' saveisV picks which array supplies the names, numbers and colours. Both branches read
        ' identical indices, so the only difference between them is vraw versus hraw.
        If saveisV = True Then

            ' The six slots start at 322 and are 7 entries apart (322, 329, 336, 343, 350, 357).
            ' Within a slot, offset 0 is the name and offsets 1 to 3 are the three values shown
            ' with the P, R and B suffixes; offsets 4 to 6 are not read here.
            Dim p1NAME, p2NAME, p3NAME, p4NAME, p5NAME, p6NAME As String
            p1NAME = vraw(322)
            p2NAME = vraw(329)
            p3NAME = vraw(336)
            p4NAME = vraw(343)
            p5NAME = vraw(350)
            p6NAME = vraw(357)
            ' Indices 10 to 12 give the text colour and 7 to 9 the background, as red, green and
            ' blue. Each value must convert to an integer from 0 to 255, or Color.FromArgb throws
            ' and the handler stops before the lists are filled. All four labels get the same
            ' colours.
            LBstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            LBstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            LBstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            LBstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            LBstarter3.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            LBstarter3.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            LBstarter4.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            LBstarter4.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            ' A slot is listed only when its name has at least two characters, so empty or
            ' one-character names never appear as choices. Example: a name "AB" followed by 7, 5
            ' and 3 becomes "AB [7P 5R 3B ]".
            If vraw(322).Length > 1 Then
                ' The same string is added to all four boxes so each starter can choose any of the
                ' six slots. It must stay character-for-character identical to the string built in
                ' the matching step below, because SelectedItem finds the entry by equality.
                editNAME1.Items.Add(vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]")
                editNAME2.Items.Add(vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]")
                editNAME3.Items.Add(vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]")
                editNAME4.Items.Add(vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]")
            End If
            If vraw(329).Length > 1 Then
                editNAME1.Items.Add(vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]")
                editNAME2.Items.Add(vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]")
                editNAME3.Items.Add(vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]")
                editNAME4.Items.Add(vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]")
            End If
            If vraw(336).Length > 1 Then
                editNAME1.Items.Add(vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]")
                editNAME2.Items.Add(vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]")
                editNAME3.Items.Add(vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]")
                editNAME4.Items.Add(vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]")
            End If
            If vraw(343).Length > 1 Then
                editNAME1.Items.Add(vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]")
                editNAME2.Items.Add(vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]")
                editNAME3.Items.Add(vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]")
                editNAME4.Items.Add(vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]")
            End If
            If vraw(350).Length > 1 Then
                editNAME1.Items.Add(vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]")
                editNAME2.Items.Add(vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]")
                editNAME3.Items.Add(vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]")
                editNAME4.Items.Add(vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]")
            End If
            If vraw(357).Length > 1 Then
                editNAME1.Items.Add(vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]")
                editNAME2.Items.Add(vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]")
                editNAME3.Items.Add(vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]")
                editNAME4.Items.Add(vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]")
            End If
            ' "(none)" is appended last and unconditionally, so every box has at least one item
            ' and an empty choice even when no slot has a listable name.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")

            ' The label text is compared with the raw slot names in order 1 to 6, and the first
            ' match wins, so if two slots share a name the earlier slot is selected. Matching uses
            ' the bare name, but SelectedItem is set to the full formatted string, which selects
            ' something only if that slot passed the length test above.
            If LBstarter1.Text = p1NAME Then
                editNAME1.SelectedItem = vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]"
            ElseIf LBstarter1.Text = p2NAME Then
                editNAME1.SelectedItem = vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]"
            ElseIf LBstarter1.Text = p3NAME Then
                editNAME1.SelectedItem = vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]"
            ElseIf LBstarter1.Text = p4NAME Then
                editNAME1.SelectedItem = vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]"
            ElseIf LBstarter1.Text = p5NAME Then
                editNAME1.SelectedItem = vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]"
            ElseIf LBstarter1.Text = p6NAME Then
                editNAME1.SelectedItem = vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]"
            Else
                ' No slot name equals the label text, so the box is pointed at "(none)".
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If

            ' Same matching for the second starter. The boxes are filled identically, so the same
            ' player can end up selected in more than one box.
            If LBstarter2.Text = p1NAME Then
                editNAME2.SelectedItem = vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]"
            ElseIf LBstarter2.Text = p2NAME Then
                editNAME2.SelectedItem = vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]" '[X P Y R Z B ]
            ElseIf LBstarter2.Text = p3NAME Then
                editNAME2.SelectedItem = vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]"
            ElseIf LBstarter2.Text = p4NAME Then
                editNAME2.SelectedItem = vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]" '[X P Y R Z B ]
            ElseIf LBstarter2.Text = p5NAME Then
                editNAME2.SelectedItem = vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]" '[X P Y R Z B ]
            ElseIf LBstarter2.Text = p6NAME Then
                editNAME2.SelectedItem = vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]" '[X P Y R Z B ]
            Else
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If

            ' Third starter, with the same slot order and first-match rule.
            If LBstarter3.Text = p1NAME Then
                editNAME3.SelectedItem = vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]"
            ElseIf LBstarter3.Text = p2NAME Then
                editNAME3.SelectedItem = vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]"
            ElseIf LBstarter3.Text = p3NAME Then
                editNAME3.SelectedItem = vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]"
            ElseIf LBstarter3.Text = p4NAME Then
                editNAME3.SelectedItem = vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]"
            ElseIf LBstarter3.Text = p5NAME Then
                editNAME3.SelectedItem = vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]"
            ElseIf LBstarter3.Text = p6NAME Then
                editNAME3.SelectedItem = vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]"
            Else
                If editNAME3.Items.Count > 0 Then
                    editNAME3.SelectedItem = "(none)"
                End If
            End If
            ' The fourth starter is matched even when LBstarter4 is hidden; in that case the
            ' result is simply not shown.
            If LBstarter4.Text = p1NAME Then
                editNAME4.SelectedItem = vraw(322) & " [" & vraw(323) & "P " & vraw(324) & "R " & vraw(325) & "B ]"
            ElseIf LBstarter4.Text = p2NAME Then
                editNAME4.SelectedItem = vraw(329) & " [" & vraw(330) & "P " & vraw(331) & "R " & vraw(332) & "B ]"
            ElseIf LBstarter4.Text = p3NAME Then
                editNAME4.SelectedItem = vraw(336) & " [" & vraw(337) & "P " & vraw(338) & "R " & vraw(339) & "B ]"
            ElseIf LBstarter4.Text = p4NAME Then
                editNAME4.SelectedItem = vraw(343) & " [" & vraw(344) & "P " & vraw(345) & "R " & vraw(346) & "B ]"
            ElseIf LBstarter4.Text = p5NAME Then
                editNAME4.SelectedItem = vraw(350) & " [" & vraw(351) & "P " & vraw(352) & "R " & vraw(353) & "B ]"
            ElseIf LBstarter4.Text = p6NAME Then
                editNAME4.SelectedItem = vraw(357) & " [" & vraw(358) & "P " & vraw(359) & "R " & vraw(360) & "B ]"
            Else
                If editNAME4.Items.Count > 0 Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
            ' Catches matches whose formatted string was never listed. Example: a label with empty
            ' text matches an empty slot name, and SelectedItem is set to " [7P 5R 3B ]". That
            ' string was skipped by the length test, so the index stays -1 and this line switches
            ' the box to "(none)".
            If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
            If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
            If editNAME3.SelectedIndex = -1 Then editNAME3.SelectedItem = "(none)"
            If editNAME4.SelectedIndex = -1 Then editNAME4.SelectedItem = "(none)"

        Else

            ' Mirror of the branch above that reads hraw instead of vraw. Indices, formatting and
            ' selection rules are the same, so an edit to one branch should be copied to the
            ' other.
            Dim p1NAME, p2NAME, p3NAME, p4NAME, p5NAME, p6NAME As String
            p1NAME = hraw(322)
            p2NAME = hraw(329)
            p3NAME = hraw(336)
            p4NAME = hraw(343)
            p5NAME = hraw(350)
            p6NAME = hraw(357)
            ' Colours come from hraw indices 10 to 12 and 7 to 9, with the same 0 to 255
            ' requirement as in the vraw branch.
            LBstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            LBstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            LBstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            LBstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            LBstarter3.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            LBstarter3.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            LBstarter4.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            LBstarter4.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            ' Same two-character minimum before a slot name is listed, and the same entry string
            ' for all four boxes.
            If hraw(322).Length > 1 Then
                editNAME1.Items.Add(hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]")
                editNAME2.Items.Add(hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]")
                editNAME3.Items.Add(hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]")
                editNAME4.Items.Add(hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]")
            End If
            If hraw(329).Length > 1 Then
                editNAME1.Items.Add(hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]")
                editNAME2.Items.Add(hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]")
                editNAME3.Items.Add(hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]")
                editNAME4.Items.Add(hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]")
            End If
            If hraw(336).Length > 1 Then
                editNAME1.Items.Add(hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]")
                editNAME2.Items.Add(hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]")
                editNAME3.Items.Add(hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]")
                editNAME4.Items.Add(hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]")
            End If
            If hraw(343).Length > 1 Then
                editNAME1.Items.Add(hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]")
                editNAME2.Items.Add(hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]")
                editNAME3.Items.Add(hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]")
                editNAME4.Items.Add(hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]")
            End If
            If hraw(350).Length > 1 Then
                editNAME1.Items.Add(hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]")
                editNAME2.Items.Add(hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]")
                editNAME3.Items.Add(hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]")
                editNAME4.Items.Add(hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]")
            End If
            If hraw(357).Length > 1 Then
                editNAME1.Items.Add(hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]")
                editNAME2.Items.Add(hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]")
                editNAME3.Items.Add(hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]")
                editNAME4.Items.Add(hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]")
            End If
            ' Trailing "(none)" entry, added after the slots exactly as in the other branch.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")

            ' The first of the six hraw names that equals the label text decides the selection,
            ' and the formatted string must match the one added above.
            If LBstarter1.Text = p1NAME Then
                editNAME1.SelectedItem = hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]"
            ElseIf LBstarter1.Text = p2NAME Then
                editNAME1.SelectedItem = hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]"
            ElseIf LBstarter1.Text = p3NAME Then
                editNAME1.SelectedItem = hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]"
            ElseIf LBstarter1.Text = p4NAME Then
                editNAME1.SelectedItem = hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]"
            ElseIf LBstarter1.Text = p5NAME Then
                editNAME1.SelectedItem = hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]"
            ElseIf LBstarter1.Text = p6NAME Then
                editNAME1.SelectedItem = hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]"
            Else
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If

            ' Second starter box, matched against the same six hraw names in the same order.
            If LBstarter2.Text = p1NAME Then
                editNAME2.SelectedItem = hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]"
            ElseIf LBstarter2.Text = p2NAME Then
                editNAME2.SelectedItem = hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]" '[X P Y R Z B ]
            ElseIf LBstarter2.Text = p3NAME Then
                editNAME2.SelectedItem = hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]"
            ElseIf LBstarter2.Text = p4NAME Then
                editNAME2.SelectedItem = hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]" '[X P Y R Z B ]
            ElseIf LBstarter2.Text = p5NAME Then
                editNAME2.SelectedItem = hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]" '[X P Y R Z B ]
            ElseIf LBstarter2.Text = p6NAME Then
                editNAME2.SelectedItem = hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]" '[X P Y R Z B ]
            Else
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If

            ' Third starter box, same first-match rule.
            If LBstarter3.Text = p1NAME Then
                editNAME3.SelectedItem = hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]"
            ElseIf LBstarter3.Text = p2NAME Then
                editNAME3.SelectedItem = hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]"
            ElseIf LBstarter3.Text = p3NAME Then
                editNAME3.SelectedItem = hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]"
            ElseIf LBstarter3.Text = p4NAME Then
                editNAME3.SelectedItem = hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]"
            ElseIf LBstarter3.Text = p5NAME Then
                editNAME3.SelectedItem = hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]"
            ElseIf LBstarter3.Text = p6NAME Then
                editNAME3.SelectedItem = hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]"
            Else
                If editNAME3.Items.Count > 0 Then
                    editNAME3.SelectedItem = "(none)"
                End If
            End If
            ' Fourth starter box is filled and matched regardless of whether it will be shown.
            If LBstarter4.Text = p1NAME Then
                editNAME4.SelectedItem = hraw(322) & " [" & hraw(323) & "P " & hraw(324) & "R " & hraw(325) & "B ]"
            ElseIf LBstarter4.Text = p2NAME Then
                editNAME4.SelectedItem = hraw(329) & " [" & hraw(330) & "P " & hraw(331) & "R " & hraw(332) & "B ]"
            ElseIf LBstarter4.Text = p3NAME Then
                editNAME4.SelectedItem = hraw(336) & " [" & hraw(337) & "P " & hraw(338) & "R " & hraw(339) & "B ]"
            ElseIf LBstarter4.Text = p4NAME Then
                editNAME4.SelectedItem = hraw(343) & " [" & hraw(344) & "P " & hraw(345) & "R " & hraw(346) & "B ]"
            ElseIf LBstarter4.Text = p5NAME Then
                editNAME4.SelectedItem = hraw(350) & " [" & hraw(351) & "P " & hraw(352) & "R " & hraw(353) & "B ]"
            ElseIf LBstarter4.Text = p6NAME Then
                editNAME4.SelectedItem = hraw(357) & " [" & hraw(358) & "P " & hraw(359) & "R " & hraw(360) & "B ]"
            Else
                If editNAME4.Items.Count > 0 Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
            ' Same fallback for names that matched a label but were never added to the list.
            If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
            If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
            If editNAME3.SelectedIndex = -1 Then editNAME3.SelectedItem = "(none)"
            If editNAME4.SelectedIndex = -1 Then editNAME4.SelectedItem = "(none)"

        End If

        ' The first three name and position editors are always shown once loading finishes, in
        ' either branch.
        editNAME1.Visible = True
        editPOS1.Visible = True

        editNAME2.Visible = True
        editPOS2.Visible = True

        editNAME3.Visible = True
        editPOS3.Visible = True

        ' The fourth pair is made visible only when its starter label is visible. Otherwise this
        ' handler leaves their visibility as it was, though their list and selection have already
        ' been filled.
        If LBstarter4.Visible = True Then
            editNAME4.Visible = True
            editPOS4.Visible = True

        End If


    End Sub


End Class
