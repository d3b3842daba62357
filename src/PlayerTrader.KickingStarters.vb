' Handles double-clicks on the starter labels by refilling the shared editNAME1 list and showing
' it with editPOS1. Each handler calls Cleardepth, writes its position code into editPOS1, fills
' the list from one of two raw string arrays, and preselects the entry whose name equals the
' clicked label's text. saveisV picks vraw or hraw. Both arrays share one layout: five candidate
' slots nine elements apart starting at 223, and label colours at 7–12. Each handler formats
' entries its own way and lists only the slots that pass its own length checks. The list is
' cleared before refilling, the selection is made after it, and the editors are shown last.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' OLstarter2 to OLstarter5 all reuse the OLstarter1 handler. sender and e arrive as Nothing,
    ''' so that handler cannot learn from them which label was double-clicked.
    ''' </summary>
    Private Sub OLstarter2_DoubleClick(sender As Object, e As EventArgs) Handles OLstarter2.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub OLstarter3_DoubleClick(sender As Object, e As EventArgs) Handles OLstarter3.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub OLstarter4_DoubleClick(sender As Object, e As EventArgs) Handles OLstarter4.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    Private Sub OLstarter5_DoubleClick(sender As Object, e As EventArgs) Handles OLstarter5.DoubleClick
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Rebuilds editNAME1 with up to five K candidates and preselects the one named by this label.
    ''' Slot n (0–4) starts at 223 + 9n: the name is at the start, three slash-joined fields are at
    ''' +2 to +4, and the field placed before LG is at +5.
    ''' </summary>
    Private Sub Kstarter1_DoubleClick(sender As Object, e As EventArgs) Handles Kstarter1.DoubleClick

        Cleardepth()
        ' Each handler writes its own code here; the P and KOS handlers below use theirs.
        editPOS1.Text = "K"
        ' Clearing first stops entries from an earlier double-click staying in the list; without
        ' it each open would append another set.
        editNAME1.Items.Clear()

        Dim d = ""

        ' saveisV picks the array. Both branches read identical indices, so a layout change must
        ' be made in both.
        If saveisV Then
            Dim name1 = vraw(223)
            Dim name2 = vraw(232)
            Dim name3 = vraw(241)
            Dim name4 = vraw(250)
            Dim name5 = vraw(259)

            ' Foreground comes from elements 10–12 and background from 7–9, each as red, green and
            ' blue. The strings are converted to Integer implicitly, so each must parse and lie in
            ' 0–255, or Color.FromArgb throws.
            Kstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            Kstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            ' A slot is listed only when its name and its +5 field both have more than one
            ' character, so an empty or one-character value skips the slot. Example: name AB with
            ' fields 10, 12, 15 and 52 gives "AB [10/12/15 52LG ]".
            If vraw(223).Length > 1 And vraw(228).Length > 1 Then
                editNAME1.Items.Add(vraw(223) + " [" + vraw(225) + "/" + vraw(226) + "/" + vraw(227) + " " + vraw(228) + "LG ]")
            End If
            If vraw(232).Length > 1 And vraw(237).Length > 1 Then
                editNAME1.Items.Add(vraw(232) + " [" + vraw(234) + "/" + vraw(235) + "/" + vraw(236) + " " + vraw(237) + "LG ]")
            End If
            If vraw(241).Length > 1 And vraw(246).Length > 1 Then
                editNAME1.Items.Add(vraw(241) + " [" + vraw(243) + "/" + vraw(244) + "/" + vraw(245) + " " + vraw(246) + "LG ]")
            End If
            If vraw(250).Length > 1 And vraw(255).Length > 1 Then
                editNAME1.Items.Add(vraw(250) + " [" + vraw(252) + "/" + vraw(253) + "/" + vraw(254) + " " + vraw(255) + "LG ]")
            End If
            If vraw(259).Length > 1 And vraw(264).Length > 1 Then
                editNAME1.Items.Add(vraw(259) + " [" + vraw(261) + "/" + vraw(262) + "/" + vraw(263) + " " + vraw(264) + "LG ]")
            End If

            ' Slots are tried in order, and the first whose name equals the label text wins, so a
            ' later slot with the same name is never chosen. The string is rebuilt in exactly the
            ' format used when adding, because SelectedItem finds items by equality. The two
            ' formats must change together.
            If Kstarter1.Text = name1 And vraw(228).Length > 1 Then
                editNAME1.SelectedItem = vraw(223) + " [" + vraw(225) + "/" + vraw(226) + "/" + vraw(227) + " " + vraw(228) + "LG ]"
            ElseIf Kstarter1.Text = name2 And vraw(237).Length > 1 Then
                editNAME1.SelectedItem = vraw(232) + " [" + vraw(234) + "/" + vraw(235) + "/" + vraw(236) + " " + vraw(237) + "LG ]"
            ElseIf Kstarter1.Text = name3 And vraw(246).Length > 1 Then
                editNAME1.SelectedItem = vraw(241) + " [" + vraw(243) + "/" + vraw(244) + "/" + vraw(245) + " " + vraw(246) + "LG ]"
            ElseIf Kstarter1.Text = name4 And vraw(255).Length > 1 Then
                editNAME1.SelectedItem = vraw(250) + " [" + vraw(252) + "/" + vraw(253) + "/" + vraw(254) + " " + vraw(255) + "LG ]"
            ElseIf Kstarter1.Text = name5 And vraw(264).Length > 1 Then
                editNAME1.SelectedItem = vraw(259) + " [" + vraw(261) + "/" + vraw(262) + "/" + vraw(263) + " " + vraw(264) + "LG ]"
            Else
                ' No slot name matched the label, so the first listed entry is picked; with an
                ' empty list nothing is selected.
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
            End If

        Else
            ' Same layout, checks and formats as the vraw branch, read from hraw.
            Dim name1 = hraw(223)
            Dim name2 = hraw(232)
            Dim name3 = hraw(241)
            Dim name4 = hraw(250)
            Dim name5 = hraw(259)

            Kstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            Kstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            If hraw(223).Length > 1 And hraw(228).Length > 1 Then
                editNAME1.Items.Add(hraw(223) + " [" + hraw(225) + "/" + hraw(226) + "/" + hraw(227) + " " + hraw(228) + "LG ]")
            End If
            If hraw(232).Length > 1 And hraw(237).Length > 1 Then
                editNAME1.Items.Add(hraw(232) + " [" + hraw(234) + "/" + hraw(235) + "/" + hraw(236) + " " + hraw(237) + "LG ]")
            End If
            If hraw(241).Length > 1 And hraw(246).Length > 1 Then
                editNAME1.Items.Add(hraw(241) + " [" + hraw(243) + "/" + hraw(244) + "/" + hraw(245) + " " + hraw(246) + "LG ]")
            End If
            If hraw(250).Length > 1 And hraw(255).Length > 1 Then
                editNAME1.Items.Add(hraw(250) + " [" + hraw(252) + "/" + hraw(253) + "/" + hraw(254) + " " + hraw(255) + "LG ]")
            End If
            If hraw(259).Length > 1 And hraw(264).Length > 1 Then
                editNAME1.Items.Add(hraw(259) + " [" + hraw(261) + "/" + hraw(262) + "/" + hraw(263) + " " + hraw(264) + "LG ]")
            End If

            If Kstarter1.Text = name1 And hraw(228).Length > 1 Then
                editNAME1.SelectedItem = hraw(223) + " [" + hraw(225) + "/" + hraw(226) + "/" + hraw(227) + " " + hraw(228) + "LG ]"
            ElseIf Kstarter1.Text = name2 And hraw(237).Length > 1 Then
                editNAME1.SelectedItem = hraw(232) + " [" + hraw(234) + "/" + hraw(235) + "/" + hraw(236) + " " + hraw(237) + "LG ]"
            ElseIf Kstarter1.Text = name3 And hraw(246).Length > 1 Then
                editNAME1.SelectedItem = hraw(241) + " [" + hraw(243) + "/" + hraw(244) + "/" + hraw(245) + " " + hraw(246) + "LG ]"
            ElseIf Kstarter1.Text = name4 And hraw(255).Length > 1 Then
                editNAME1.SelectedItem = hraw(250) + " [" + hraw(252) + "/" + hraw(253) + "/" + hraw(254) + " " + hraw(255) + "LG ]"
            ElseIf Kstarter1.Text = name5 And hraw(264).Length > 1 Then
                editNAME1.SelectedItem = hraw(259) + " [" + hraw(261) + "/" + hraw(262) + "/" + hraw(263) + " " + hraw(264) + "LG ]"
            Else
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
            End If

        End If

        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 And editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
        ' Both editors are shown only once the list and selection are final.
        editNAME1.Visible = True : editPOS1.Visible = True

    End Sub
    ''' <summary>
    ''' Rebuilds editNAME1 for the P position from the same five slots. Each entry shows only the
    ''' field at slot + 1 in brackets.
    ''' </summary>
    Private Sub Pstarter1_DoubleClick(sender As Object, e As EventArgs) Handles Pstarter1.DoubleClick

        Cleardepth()
        editPOS1.Text = "P"
        editNAME1.Items.Clear()

        Dim d = ""

        If saveisV Then
            Dim name1 = vraw(223)
            Dim name2 = vraw(232)
            Dim name3 = vraw(241)
            Dim name4 = vraw(250)
            Dim name5 = vraw(259)

            ' The colours come from the same elements 7–12 used by the K handler.
            Pstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            Pstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            ' Only the name must be longer than one character here. An empty +1 field still lists
            ' the slot, so name AB with nothing at 224 becomes "AB []", and AB with 7 becomes "AB
            ' [7]".
            If vraw(223).Length > 1 Then
                editNAME1.Items.Add(vraw(223) + " [" + vraw(224) + "]")
            End If
            If vraw(232).Length > 1 Then
                editNAME1.Items.Add(vraw(232) + " [" + vraw(233) + "]")
            End If
            If vraw(241).Length > 1 Then
                editNAME1.Items.Add(vraw(241) + " [" + vraw(242) + "]")
            End If
            If vraw(250).Length > 1 Then
                editNAME1.Items.Add(vraw(250) + " [" + vraw(251) + "]")
            End If
            If vraw(259).Length > 1 Then
                editNAME1.Items.Add(vraw(259) + " [" + vraw(260) + "]")
            End If

            ' Matching tests the name alone, while adding also required more than one character.
            ' With label text "A" and slot name "A", the match builds "A [x]", an entry that was
            ' never added.
            If Pstarter1.Text = name1 Then
                editNAME1.SelectedItem = vraw(223) + " [" + vraw(224) + "]"
            ElseIf Pstarter1.Text = name2 Then
                editNAME1.SelectedItem = vraw(232) + " [" + vraw(233) + "]"
            ElseIf Pstarter1.Text = name3 Then
                editNAME1.SelectedItem = vraw(241) + " [" + vraw(242) + "]"
            ElseIf Pstarter1.Text = name4 Then
                editNAME1.SelectedItem = vraw(250) + " [" + vraw(251) + "]"
            ElseIf Pstarter1.Text = name5 Then
                editNAME1.SelectedItem = vraw(259) + " [" + vraw(260) + "]"
            Else
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
            End If

        Else
            ' Mirror of the vraw branch, reading hraw at the same indices.
            Dim name1 = hraw(223)
            Dim name2 = hraw(232)
            Dim name3 = hraw(241)
            Dim name4 = hraw(250)
            Dim name5 = hraw(259)

            Pstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            Pstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            If hraw(223).Length > 1 Then
                editNAME1.Items.Add(hraw(223) + " [" + hraw(224) + "]")
            End If
            If hraw(232).Length > 1 Then
                editNAME1.Items.Add(hraw(232) + " [" + hraw(233) + "]")
            End If
            If hraw(241).Length > 1 Then
                editNAME1.Items.Add(hraw(241) + " [" + hraw(242) + "]")
            End If
            If hraw(250).Length > 1 Then
                editNAME1.Items.Add(hraw(250) + " [" + hraw(251) + "]")
            End If
            If hraw(259).Length > 1 Then
                editNAME1.Items.Add(hraw(259) + " [" + hraw(260) + "]")
            End If

            If Pstarter1.Text = name1 Then
                editNAME1.SelectedItem = hraw(223) + " [" + hraw(224) + "]"
            ElseIf Pstarter1.Text = name2 Then
                editNAME1.SelectedItem = hraw(232) + " [" + hraw(233) + "]"
            ElseIf Pstarter1.Text = name3 Then
                editNAME1.SelectedItem = hraw(241) + " [" + hraw(242) + "]"
            ElseIf Pstarter1.Text = name4 Then
                editNAME1.SelectedItem = hraw(250) + " [" + hraw(251) + "]"
            ElseIf Pstarter1.Text = name5 Then
                editNAME1.SelectedItem = hraw(259) + " [" + hraw(260) + "]"
            Else
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
            End If

        End If
        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 And editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0

        editNAME1.Visible = True : editPOS1.Visible = True

    End Sub

    ''' <summary>
    ''' Rebuilds editNAME1 for KOS from the same five slots. Each entry shows the field at slot + 6
    ''' followed by "% TB".
    ''' </summary>
    Private Sub KOSstarter1_DoubleClick(sender As Object, e As EventArgs) Handles KOSstarter1.DoubleClick

        Cleardepth()
        editPOS1.Text = "KOS"
        editNAME1.Items.Clear()

        Dim d = ""

        If saveisV Then
            Dim name1 = vraw(223)
            Dim name2 = vraw(232)
            Dim name3 = vraw(241)
            Dim name4 = vraw(250)
            Dim name5 = vraw(259)

            ' Same colour elements and 0–255 limit as the other handlers.
            KOSstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            KOSstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            ' The +6 field only needs to be non-empty, a lower bar than the name's. A
            ' single-character value such as 5 still qualifies: name AB with 5 gives "AB [5% TB]".
            If vraw(223).Length > 1 And vraw(229).Length > 0 Then
                editNAME1.Items.Add(vraw(223) + " [" + vraw(229) + "% TB]")
            End If
            If vraw(232).Length > 1 And vraw(238).Length > 0 Then
                editNAME1.Items.Add(vraw(232) + " [" + vraw(238) + "% TB]")
            End If
            If vraw(241).Length > 1 And vraw(247).Length > 0 Then
                editNAME1.Items.Add(vraw(241) + " [" + vraw(247) + "% TB]")
            End If
            If vraw(250).Length > 1 And vraw(256).Length > 0 Then
                editNAME1.Items.Add(vraw(250) + " [" + vraw(256) + "% TB]")
            End If
            If vraw(259).Length > 1 And vraw(265).Length > 0 Then
                editNAME1.Items.Add(vraw(259) + " [" + vraw(265) + "% TB]")
            End If

            ' Unlike the K handler, the match does not re-test the +6 field. A label naming a slot
            ' whose +6 field is empty targets an entry absent from the list.
            If KOSstarter1.Text = name1 Then
                editNAME1.SelectedItem = vraw(223) + " [" + vraw(229) + "% TB]"
            ElseIf KOSstarter1.Text = name2 Then
                editNAME1.SelectedItem = vraw(232) + " [" + vraw(238) + "% TB]"
            ElseIf KOSstarter1.Text = name3 Then
                editNAME1.SelectedItem = vraw(241) + " [" + vraw(247) + "% TB]"
            ElseIf KOSstarter1.Text = name4 Then
                editNAME1.SelectedItem = vraw(250) + " [" + vraw(256) + "% TB]"
            ElseIf KOSstarter1.Text = name5 Then
                editNAME1.SelectedItem = vraw(259) + " [" + vraw(265) + "% TB]"
            Else
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
            End If

            ' Visibility is set inside each branch here rather than after both; the effect is the
            ' same, since both branches end this way.
            editNAME1.Visible = True : editPOS1.Visible = True

        Else
            ' Reads hraw with the same indices, formats and first-match order as the vraw branch.
            Dim name1 = hraw(223)
            Dim name2 = hraw(232)
            Dim name3 = hraw(241)
            Dim name4 = hraw(250)
            Dim name5 = hraw(259)

            KOSstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            KOSstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            If hraw(223).Length > 1 And hraw(229).Length > 0 Then
                editNAME1.Items.Add(hraw(223) + " [" + hraw(229) + "% TB]")
            End If
            If hraw(232).Length > 1 And hraw(238).Length > 0 Then
                editNAME1.Items.Add(hraw(232) + " [" + hraw(238) + "% TB]")
            End If
            If hraw(241).Length > 1 And hraw(247).Length > 0 Then
                editNAME1.Items.Add(hraw(241) + " [" + hraw(247) + "% TB]")
            End If
            If hraw(250).Length > 1 And hraw(256).Length > 0 Then
                editNAME1.Items.Add(hraw(250) + " [" + hraw(256) + "% TB]")
            End If
            If hraw(259).Length > 1 And hraw(265).Length > 0 Then
                editNAME1.Items.Add(hraw(259) + " [" + hraw(265) + "% TB]")
            End If

            If KOSstarter1.Text = name1 Then
                editNAME1.SelectedItem = hraw(223) + " [" + hraw(229) + "% TB]"
            ElseIf KOSstarter1.Text = name2 Then
                editNAME1.SelectedItem = hraw(232) + " [" + hraw(238) + "% TB]"
            ElseIf KOSstarter1.Text = name3 Then
                editNAME1.SelectedItem = hraw(241) + " [" + hraw(247) + "% TB]"
            ElseIf KOSstarter1.Text = name4 Then
                editNAME1.SelectedItem = hraw(250) + " [" + hraw(256) + "% TB]"
            ElseIf KOSstarter1.Text = name5 Then
                editNAME1.SelectedItem = hraw(259) + " [" + hraw(265) + "% TB]"
            Else
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
            End If

            editNAME1.Visible = True : editPOS1.Visible = True
        End If
        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 And editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0

    End Sub
End Class
