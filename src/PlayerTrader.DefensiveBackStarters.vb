' Fills a four-row editor for the DB starter labels when the first of them is double-clicked. The
' shared saveisV flag picks which raw table, vraw or hraw, supplies the data, and both branches
' run the same steps on their own table. Six candidate records, nine entries apart from entry 268,
' become display strings in each of the four name lists, followed by a final "(none)" choice. Each
' starter label's text is then matched against the six raw names to preselect an entry, with
' "(none)" as the fallback. The editor controls are made visible only after every list is filled
' and selected.
Imports WindowsApplication1.Module1
Imports System.Math
Imports System.Media


Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wired only to a double-click on DBstarter1, yet it rebuilds the editors for all four
    ''' DBstarter labels at once, so double-clicking this one label opens the whole group for
    ''' editing.
    ''' </summary>
    Private Sub DBstarter1_DoubleClick(sender As Object, e As EventArgs) Handles DBstarter1.DoubleClick
        ' Called before any editor control is filled or shown, so all the steps below run on
        ' whatever state Cleardepth leaves behind.
        Cleardepth()

        ' All four rows get the same "DB" position tag, since every row here edits a starter of
        ' the same group.
        editPOS1.Text = "DB"
        editPOS2.Text = "DB"
        editPOS3.Text = "DB"
        editPOS4.Text = "DB"
        ' Clearing the lists also drops any earlier selection, so SelectedIndex stays -1 until a
        ' selection below succeeds; the fallback near the end relies on that.
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        editNAME4.Items.Clear()

        ' True reads the vraw table and False the hraw table; the two branches are otherwise
        ' identical step for step, so any change to one must be mirrored in the other.
        If (saveisV = True) Then
            ' The six candidate names sit nine entries apart (268, 277, 286, 295, 304, 313); each
            ' is followed by three values at offsets +1, +2 and +3 that appear inside the brackets
            ' of the list text.
            Dim chk1 As String = vraw(268)
            Dim chk2 As String = vraw(277)
            Dim chk3 As String = vraw(286)
            Dim chk4 As String = vraw(295)
            Dim chk5 As String = vraw(304)
            Dim chk6 As String = vraw(313)
            ' Entries 10 to 12 give the red, green and blue of the text and entries 7 to 9 those
            ' of the background, shared by all four labels; each entry is converted to an integer,
            ' and Color.FromArgb throws if any value is outside 0 to 255.
            DBstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DBstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            DBstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DBstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            DBstarter3.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DBstarter3.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            DBstarter4.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            DBstarter4.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))


            ' Only names longer than one character become choices, so a slot whose name has zero
            ' or one characters is left out of all four lists; a label whose text equals such a
            ' name later finds no item to select.
            If vraw(268).Length > 1 Then
                ' Builds text such as "Smith [80P 75R 90B ]" when entries 268 to 271 hold Smith,
                ' 80, 75 and 90, including the space before the closing bracket; the selection
                ' step rebuilds this exact string, so both places must stay in step or
                ' SelectedItem finds nothing.
                editNAME1.Items.Add(vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]")
                editNAME2.Items.Add(vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]")
                editNAME3.Items.Add(vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]")
                editNAME4.Items.Add(vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]")
            End If
            If vraw(277).Length > 1 Then
                editNAME1.Items.Add(vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]")
                editNAME2.Items.Add(vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]")
                editNAME3.Items.Add(vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]")
                editNAME4.Items.Add(vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]")
            End If
            If vraw(286).Length > 1 Then
                editNAME1.Items.Add(vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]")
                editNAME2.Items.Add(vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]")
                editNAME3.Items.Add(vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]")
                editNAME4.Items.Add(vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]")
            End If
            If vraw(295).Length > 1 Then
                editNAME1.Items.Add(vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]")
                editNAME2.Items.Add(vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]")
                editNAME3.Items.Add(vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]")
                editNAME4.Items.Add(vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]")
            End If
            If vraw(304).Length > 1 Then
                editNAME1.Items.Add(vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]")
                editNAME2.Items.Add(vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]")
                editNAME3.Items.Add(vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]")
                editNAME4.Items.Add(vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]")
            End If
            If vraw(313).Length > 1 Then
                editNAME1.Items.Add(vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]")
                editNAME2.Items.Add(vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]")
                editNAME3.Items.Add(vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]")
                editNAME4.Items.Add(vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]")
            End If
            ' "(none)" is added last, after every candidate, so each list holds at least this one
            ' item and it is the choice for a row whose label matches no candidate.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")

            ' Compares the label's bare text with the raw names, not with the bracketed list text;
            ' slots are tried in order from 268 upward, so if two slots hold the same name the
            ' earlier slot is the one selected.
            If DBstarter1.Text = chk1 Then
                ' Setting SelectedItem looks for an equal string in the list; when none is found
                ' the selection is left unchanged, which after the clear above means it stays at
                ' -1.
                editNAME1.SelectedItem = vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]"
            ElseIf DBstarter1.Text = chk2 Then
                editNAME1.SelectedItem = vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]"
            ElseIf DBstarter1.Text = chk3 Then
                editNAME1.SelectedItem = vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]"
            ElseIf DBstarter1.Text = chk4 Then
                editNAME1.SelectedItem = vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]"
            ElseIf DBstarter1.Text = chk5 Then
                editNAME1.SelectedItem = vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]"
            ElseIf DBstarter1.Text = chk6 Then
                editNAME1.SelectedItem = vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]"
            Else
                ' Reached when the label text equals none of the six names, for example a label
                ' showing a player who is not among the candidates in this table.
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
            End If
            ' Each label is matched on its own, so two labels with the same text both select the
            ' same entry; nothing in this handler stops one player being chosen for two rows.
            If DBstarter2.Text = chk1 Then
                editNAME2.SelectedItem = vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]"
            ElseIf DBstarter2.Text = chk2 Then
                editNAME2.SelectedItem = vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]"
            ElseIf DBstarter2.Text = chk3 Then
                editNAME2.SelectedItem = vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]"
            ElseIf DBstarter2.Text = chk4 Then
                editNAME2.SelectedItem = vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]"
            ElseIf DBstarter2.Text = chk5 Then
                editNAME2.SelectedItem = vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]"
            ElseIf DBstarter2.Text = chk6 Then
                editNAME2.SelectedItem = vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]"
            Else
                If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
            End If
            If DBstarter3.Text = chk1 Then
                editNAME3.SelectedItem = vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]"
            ElseIf DBstarter3.Text = chk2 Then
                editNAME3.SelectedItem = vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]"
            ElseIf DBstarter3.Text = chk3 Then
                editNAME3.SelectedItem = vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]"
            ElseIf DBstarter3.Text = chk4 Then
                editNAME3.SelectedItem = vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]"
            ElseIf DBstarter3.Text = chk5 Then
                editNAME3.SelectedItem = vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]"
            ElseIf DBstarter3.Text = chk6 Then
                editNAME3.SelectedItem = vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]"
            Else
                If editNAME3.Items.Count > 0 Then editNAME3.SelectedItem = "(none)"
            End If
            If DBstarter4.Text = chk1 Then
                editNAME4.SelectedItem = vraw(268) + " [" + vraw(269) + "P " + vraw(270) + "R " + vraw(271) + "B ]"
            ElseIf DBstarter4.Text = chk2 Then
                editNAME4.SelectedItem = vraw(277) + " [" + vraw(278) + "P " + vraw(279) + "R " + vraw(280) + "B ]"
            ElseIf DBstarter4.Text = chk3 Then
                editNAME4.SelectedItem = vraw(286) + " [" + vraw(287) + "P " + vraw(288) + "R " + vraw(289) + "B ]"
            ElseIf DBstarter4.Text = chk4 Then
                editNAME4.SelectedItem = vraw(295) + " [" + vraw(296) + "P " + vraw(297) + "R " + vraw(298) + "B ]"
            ElseIf DBstarter4.Text = chk5 Then
                editNAME4.SelectedItem = vraw(304) + " [" + vraw(305) + "P " + vraw(306) + "R " + vraw(307) + "B ]"
            ElseIf DBstarter4.Text = chk6 Then
                editNAME4.SelectedItem = vraw(313) + " [" + vraw(314) + "P " + vraw(315) + "R " + vraw(316) + "B ]"
            Else
                If editNAME4.Items.Count > 0 Then editNAME4.SelectedItem = "(none)"
            End If
        Else
            ' Same six slot positions and nine-entry stride as the vraw branch, read from hraw
            ' instead.
            Dim chk1 As String = hraw(268)
            Dim chk2 As String = hraw(277)
            Dim chk3 As String = hraw(286)
            Dim chk4 As String = hraw(295)
            Dim chk5 As String = hraw(304)
            Dim chk6 As String = hraw(313)
            ' Colors come from the same table as the names, so the labels take hraw's colors
            ' whenever hraw supplies the candidates.
            DBstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DBstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            DBstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DBstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            DBstarter3.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DBstarter3.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            DBstarter4.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            DBstarter4.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))


            ' Same length rule as the vraw branch: hraw names of zero or one characters are not
            ' offered in any list.
            If hraw(268).Length > 1 Then
                editNAME1.Items.Add(hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]")
                editNAME2.Items.Add(hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]")
                editNAME3.Items.Add(hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]")
                editNAME4.Items.Add(hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]")
            End If
            If hraw(277).Length > 1 Then
                editNAME1.Items.Add(hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]")
                editNAME2.Items.Add(hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]")
                editNAME3.Items.Add(hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]")
                editNAME4.Items.Add(hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]")
            End If
            If hraw(286).Length > 1 Then
                editNAME1.Items.Add(hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]")
                editNAME2.Items.Add(hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]")
                editNAME3.Items.Add(hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]")
                editNAME4.Items.Add(hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]")
            End If
            If hraw(295).Length > 1 Then
                editNAME1.Items.Add(hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]")
                editNAME2.Items.Add(hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]")
                editNAME3.Items.Add(hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]")
                editNAME4.Items.Add(hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]")
            End If
            If hraw(304).Length > 1 Then
                editNAME1.Items.Add(hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]")
                editNAME2.Items.Add(hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]")
                editNAME3.Items.Add(hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]")
                editNAME4.Items.Add(hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]")
            End If
            If hraw(313).Length > 1 Then
                editNAME1.Items.Add(hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]")
                editNAME2.Items.Add(hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]")
                editNAME3.Items.Add(hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]")
                editNAME4.Items.Add(hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]")
            End If
            ' As in the vraw branch, "(none)" is always the last item in each of the four lists.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")
            editNAME4.Items.Add("(none)")
            ' Matching works as in the vraw branch: the first slot whose raw name equals the label
            ' text wins, otherwise the row falls to "(none)".
            If DBstarter1.Text = chk1 Then
                editNAME1.SelectedItem = hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]"
            ElseIf DBstarter1.Text = chk2 Then
                editNAME1.SelectedItem = hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]"
            ElseIf DBstarter1.Text = chk3 Then
                editNAME1.SelectedItem = hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]"
            ElseIf DBstarter1.Text = chk4 Then
                editNAME1.SelectedItem = hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]"
            ElseIf DBstarter1.Text = chk5 Then
                editNAME1.SelectedItem = hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]"
            ElseIf DBstarter1.Text = chk6 Then
                editNAME1.SelectedItem = hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]"
            Else
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
            End If
            If DBstarter2.Text = chk1 Then
                editNAME2.SelectedItem = hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]"
            ElseIf DBstarter2.Text = chk2 Then
                editNAME2.SelectedItem = hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]"
            ElseIf DBstarter2.Text = chk3 Then
                editNAME2.SelectedItem = hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]"
            ElseIf DBstarter2.Text = chk4 Then
                editNAME2.SelectedItem = hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]"
            ElseIf DBstarter2.Text = chk5 Then
                editNAME2.SelectedItem = hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]"
            ElseIf DBstarter2.Text = chk6 Then
                editNAME2.SelectedItem = hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]"
            Else
                If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
            End If
            If DBstarter3.Text = chk1 Then
                editNAME3.SelectedItem = hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]"
            ElseIf DBstarter3.Text = chk2 Then
                editNAME3.SelectedItem = hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]"
            ElseIf DBstarter3.Text = chk3 Then
                editNAME3.SelectedItem = hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]"
            ElseIf DBstarter3.Text = chk4 Then
                editNAME3.SelectedItem = hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]"
            ElseIf DBstarter3.Text = chk5 Then
                editNAME3.SelectedItem = hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]"
            ElseIf DBstarter3.Text = chk6 Then
                editNAME3.SelectedItem = hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]"
            Else
                If editNAME3.Items.Count > 0 Then editNAME3.SelectedItem = "(none)"
            End If
            If DBstarter4.Text = chk1 Then
                editNAME4.SelectedItem = hraw(268) + " [" + hraw(269) + "P " + hraw(270) + "R " + hraw(271) + "B ]"
            ElseIf DBstarter4.Text = chk2 Then
                editNAME4.SelectedItem = hraw(277) + " [" + hraw(278) + "P " + hraw(279) + "R " + hraw(280) + "B ]"
            ElseIf DBstarter4.Text = chk3 Then
                editNAME4.SelectedItem = hraw(286) + " [" + hraw(287) + "P " + hraw(288) + "R " + hraw(289) + "B ]"
            ElseIf DBstarter4.Text = chk4 Then
                editNAME4.SelectedItem = hraw(295) + " [" + hraw(296) + "P " + hraw(297) + "R " + hraw(298) + "B ]"
            ElseIf DBstarter4.Text = chk5 Then
                editNAME4.SelectedItem = hraw(304) + " [" + hraw(305) + "P " + hraw(306) + "R " + hraw(307) + "B ]"
            ElseIf DBstarter4.Text = chk6 Then
                editNAME4.SelectedItem = hraw(313) + " [" + hraw(314) + "P " + hraw(315) + "R " + hraw(316) + "B ]"
            Else
                If editNAME4.Items.Count > 0 Then editNAME4.SelectedItem = "(none)"
            End If
        End If

        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
        If editNAME3.SelectedIndex = -1 Then editNAME3.SelectedItem = "(none)"
        If editNAME4.SelectedIndex = -1 Then editNAME4.SelectedItem = "(none)"
        ' The editors are shown only here, after every list is filled and every row has a
        ' selection, so each row appears already populated with its current starter or "(none)".
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
        editNAME3.Visible = True
        editPOS3.Visible = True
        editNAME4.Visible = True
        editPOS4.Visible = True
    End Sub

End Class
