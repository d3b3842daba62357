' Fills two name pickers for the RBstarter1 and RBstarter2 labels from one of two raw string
' tables, and sends double-clicks on the other starter labels to shared handlers. The table is
' vraw when saveisV is True and hraw otherwise. Both branches read the same indices, so the two
' tables share one layout: thirteen player slots spaced 11 apart from index 60, and colour
' components at 7–12. Each picker lists every slot whose name is longer than one character, then
' "(none)", and preselects the entry whose name equals its label's current text. The position
' texts, lists, selections and visibility of both edit slots are all set in one pass.
Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a double-click on either label, since RBstarter2 forwards here, so both slots always
    ''' open as a pair: editNAME1 and editPOS1 for RBstarter1, editNAME2 and editPOS2 for
    ''' RBstarter2. It never reads sender or e, which is why callers can pass Nothing.
    ''' </summary>
    Private Sub Label143_DoubleClick(sender As System.Object, e As System.EventArgs) Handles RBstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "RB A"
        editPOS2.Text = "RB B"

        ' Both lists are rebuilt from scratch on every double-click. Without clearing them, each
        ' click would append another copy of every name and of "(none)".
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        ' saveisV picks the source table: vraw when True, hraw otherwise. The two branches mirror
        ' each other with identical indices and text formats, so any change to slots, cutoffs or
        ' formats must be made in both.
        If saveisV = True Then
            ' n1 to n13 hold the raw name of each slot at 60 + 11 × (slot − 1); for example, slot
            ' 6 is 60 + 55 = 115. They are compared below with the label text, which holds a bare
            ' name rather than a list entry.
            Dim n1 As String, n2 As String, n3 As String, n4 As String, n5 As String, n6 As String, n7 As String, n8 As String, n9 As String, n10 As String, n11 As String, n12 As String, n13 As String
            n1 = vraw(60) ' IMPORTANT, you need to make new names here but also below!
            n2 = vraw(71)
            n3 = vraw(82)
            n4 = vraw(93)
            n5 = vraw(104)
            n6 = vraw(115)
            n7 = vraw(126)
            n8 = vraw(137)
            n9 = vraw(148)
            n10 = vraw(159)
            n11 = vraw(170)
            n12 = vraw(181)
            n13 = vraw(192)

            ' Both labels get the same colours: foreground from indices 10–12 and background from
            ' 7–9, read as red, green and blue. Each value is converted to Integer, so a
            ' non-numeric entry, or one outside 0–255, makes Color.FromArgb throw before the lists
            ' are filled.
            RBstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            RBstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            RBstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            RBstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))

            ' A slot is listed only if its name is longer than one character, so empty and
            ' one-character names are skipped. Each entry is the name followed by the next field
            ' in brackets; for example, the name at index 60 is paired with index 61.
            If vraw(60).Length > 1 Then
                editNAME1.Items.Add(vraw(60) & " [" & vraw(61) & "]")
                editNAME2.Items.Add(vraw(60) & " [" & vraw(61) & "]")
            End If
            If vraw(71).Length > 1 Then
                editNAME1.Items.Add(vraw(71) & " [" & vraw(72) & "]")
                editNAME2.Items.Add(vraw(71) & " [" & vraw(72) & "]")
            End If
            If vraw(82).Length > 1 Then
                editNAME1.Items.Add(vraw(82) & " [" & vraw(83) & "]")
                editNAME2.Items.Add(vraw(82) & " [" & vraw(83) & "]")
            End If
            If vraw(93).Length > 1 Then
                editNAME1.Items.Add(vraw(93) & " [" & vraw(94) & "]")
                editNAME2.Items.Add(vraw(93) & " [" & vraw(94) & "]")
            End If
            If vraw(104).Length > 1 Then
                editNAME1.Items.Add(vraw(104) & " [" & vraw(105) & "]")
                editNAME2.Items.Add(vraw(104) & " [" & vraw(105) & "]")
            End If
            If vraw(115).Length > 1 Then
                ' From the sixth slot (index 115) on, the bracketed field ends in " WR"; the five
                ' slots before it have no suffix. The strings built in the selection chain below
                ' must match these entries exactly, suffix included, or the assignment selects
                ' nothing.
                editNAME1.Items.Add(vraw(115) & " [" & vraw(116) & " WR]")
                editNAME2.Items.Add(vraw(115) & " [" & vraw(116) & " WR]")
            End If
            If vraw(126).Length > 1 Then
                editNAME1.Items.Add(vraw(126) & " [" & vraw(127) & " WR]")
                editNAME2.Items.Add(vraw(126) & " [" & vraw(127) & " WR]")
            End If
            If vraw(137).Length > 1 Then
                editNAME1.Items.Add(vraw(137) & " [" & vraw(138) & " WR]")
                editNAME2.Items.Add(vraw(137) & " [" & vraw(138) & " WR]")
            End If
            If vraw(148).Length > 1 Then
                editNAME1.Items.Add(vraw(148) & " [" & vraw(149) & " WR]")
                editNAME2.Items.Add(vraw(148) & " [" & vraw(149) & " WR]")
            End If
            If vraw(159).Length > 1 Then
                editNAME1.Items.Add(vraw(159) & " [" & vraw(160) & " WR]")
                editNAME2.Items.Add(vraw(159) & " [" & vraw(160) & " WR]")
            End If
            If vraw(170).Length > 1 Then
                editNAME1.Items.Add(vraw(170) & " [" & vraw(171) & " WR]")
                editNAME2.Items.Add(vraw(170) & " [" & vraw(171) & " WR]")
            End If
            If vraw(181).Length > 1 Then
                editNAME1.Items.Add(vraw(181) & " [" & vraw(182) & " WR]")
                editNAME2.Items.Add(vraw(181) & " [" & vraw(182) & " WR]")
            End If
            If vraw(192).Length > 1 Then
                editNAME1.Items.Add(vraw(192) & " [" & vraw(193) & " WR]")
                editNAME2.Items.Add(vraw(192) & " [" & vraw(193) & " WR]")
            End If
            ' "(none)" is always added last, after every listed name, and is what gets selected
            ' when the label matches no slot.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            ' The chain stops at the first slot whose name equals RBstarter1's text, so if two
            ' slots share a name, the earlier slot wins. ComboBox likewise selects the first equal
            ' item in its list.
            If RBstarter1.Text = n1 Then
                editNAME1.SelectedItem = vraw(60) & " [" & vraw(61) & "]"
            ElseIf RBstarter1.Text = n2 Then
                editNAME1.SelectedItem = vraw(71) & " [" & vraw(72) & "]"
            ElseIf RBstarter1.Text = n3 Then
                editNAME1.SelectedItem = vraw(82) & " [" & vraw(83) & "]"
            ElseIf RBstarter1.Text = n4 Then
                editNAME1.SelectedItem = vraw(93) & " [" & vraw(94) & "]"
            ElseIf RBstarter1.Text = n5 Then
                editNAME1.SelectedItem = vraw(104) & " [" & vraw(105) & "]"
            ElseIf RBstarter1.Text = n6 Then
                editNAME1.SelectedItem = vraw(115) & " [" & vraw(116) & " WR]"
            ElseIf RBstarter1.Text = n7 Then
                editNAME1.SelectedItem = vraw(126) & " [" & vraw(127) & " WR]"
            ElseIf RBstarter1.Text = n8 Then
                editNAME1.SelectedItem = vraw(137) & " [" & vraw(138) & " WR]"
            ElseIf RBstarter1.Text = n9 Then
                editNAME1.SelectedItem = vraw(148) & " [" & vraw(149) & " WR]"
            ElseIf RBstarter1.Text = n10 Then
                editNAME1.SelectedItem = vraw(159) & " [" & vraw(160) & " WR]"
            ElseIf RBstarter1.Text = n11 Then
                editNAME1.SelectedItem = vraw(170) & " [" & vraw(171) & " WR]"
            ElseIf RBstarter1.Text = n12 Then
                editNAME1.SelectedItem = vraw(181) & " [" & vraw(182) & " WR]"
            ElseIf RBstarter1.Text = n13 Then
                editNAME1.SelectedItem = vraw(192) & " [" & vraw(193) & " WR]"
            Else
                ' Reached when the label text equals none of the thirteen names.
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
            End If

            ' RBstarter2 is matched the same way but independently, so both pickers can preselect
            ' the same player.
            If RBstarter2.Text = n1 Then
                editNAME2.SelectedItem = vraw(60) & " [" & vraw(61) & "]"
            ElseIf RBstarter2.Text = n2 Then
                editNAME2.SelectedItem = vraw(71) & " [" & vraw(72) & "]"
            ElseIf RBstarter2.Text = n3 Then
                editNAME2.SelectedItem = vraw(82) & " [" & vraw(83) & "]"
            ElseIf RBstarter2.Text = n4 Then
                editNAME2.SelectedItem = vraw(93) & " [" & vraw(94) & "]"
            ElseIf RBstarter2.Text = n5 Then
                editNAME2.SelectedItem = vraw(104) & " [" & vraw(105) & "]"
            ElseIf RBstarter2.Text = n6 Then
                editNAME2.SelectedItem = vraw(115) & " [" & vraw(116) & " WR]"
            ElseIf RBstarter2.Text = n7 Then
                editNAME2.SelectedItem = vraw(126) & " [" & vraw(127) & " WR]"
            ElseIf RBstarter2.Text = n8 Then
                editNAME2.SelectedItem = vraw(137) & " [" & vraw(138) & " WR]"
            ElseIf RBstarter2.Text = n9 Then
                editNAME2.SelectedItem = vraw(148) & " [" & vraw(149) & " WR]"
            ElseIf RBstarter2.Text = n10 Then
                editNAME2.SelectedItem = vraw(159) & " [" & vraw(160) & " WR]"
            ElseIf RBstarter2.Text = n11 Then
                editNAME2.SelectedItem = vraw(170) & " [" & vraw(171) & " WR]"
            ElseIf RBstarter2.Text = n12 Then
                editNAME2.SelectedItem = vraw(181) & " [" & vraw(182) & " WR]"
            ElseIf RBstarter2.Text = n13 Then
                editNAME2.SelectedItem = vraw(192) & " [" & vraw(193) & " WR]"
            Else
                If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
            End If

        Else
            ' Same layout as the vraw branch, but read from hraw. Keep the indices, the
            ' one-character cutoff and the " WR" boundary at index 115 identical to that branch.
            Dim n1 As String, n2 As String, n3 As String, n4 As String, n5 As String, n6 As String, n7 As String, n8 As String, n9 As String, n10 As String, n11 As String, n12 As String, n13 As String
            n1 = hraw(60)
            n2 = hraw(71)
            n3 = hraw(82)
            n4 = hraw(93)
            n5 = hraw(104)
            n6 = hraw(115)
            n7 = hraw(126)
            n8 = hraw(137)
            n9 = hraw(148)
            n10 = hraw(159)
            n11 = hraw(170)
            n12 = hraw(181)
            n13 = hraw(192)

            ' Colour indices match the vraw branch: 10–12 for text and 7–9 for background, with
            ' the same conversion and 0–255 range.
            RBstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            RBstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            RBstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            RBstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))

            If hraw(60).Length > 1 Then
                editNAME1.Items.Add(hraw(60) & " [" & hraw(61) & "]")
                editNAME2.Items.Add(hraw(60) & " [" & hraw(61) & "]")
            End If
            If hraw(71).Length > 1 Then
                editNAME1.Items.Add(hraw(71) & " [" & hraw(72) & "]")
                editNAME2.Items.Add(hraw(71) & " [" & hraw(72) & "]")
            End If
            If hraw(82).Length > 1 Then
                editNAME1.Items.Add(hraw(82) & " [" & hraw(83) & "]")
                editNAME2.Items.Add(hraw(82) & " [" & hraw(83) & "]")
            End If
            If hraw(93).Length > 1 Then
                editNAME1.Items.Add(hraw(93) & " [" & hraw(94) & "]")
                editNAME2.Items.Add(hraw(93) & " [" & hraw(94) & "]")
            End If
            If hraw(104).Length > 1 Then
                editNAME1.Items.Add(hraw(104) & " [" & hraw(105) & "]")
                editNAME2.Items.Add(hraw(104) & " [" & hraw(105) & "]")
            End If
            If hraw(115).Length > 1 Then
                ' The " WR" suffix starts here too and covers slots 6 through 13, indices 115 to
                ' 192.
                editNAME1.Items.Add(hraw(115) & " [" & hraw(116) & " WR]")
                editNAME2.Items.Add(hraw(115) & " [" & hraw(116) & " WR]")
            End If
            If hraw(126).Length > 1 Then
                editNAME1.Items.Add(hraw(126) & " [" & hraw(127) & " WR]")
                editNAME2.Items.Add(hraw(126) & " [" & hraw(127) & " WR]")
            End If
            If hraw(137).Length > 1 Then
                editNAME1.Items.Add(hraw(137) & " [" & hraw(138) & " WR]")
                editNAME2.Items.Add(hraw(137) & " [" & hraw(138) & " WR]")
            End If
            If hraw(148).Length > 1 Then
                editNAME1.Items.Add(hraw(148) & " [" & hraw(149) & " WR]")
                editNAME2.Items.Add(hraw(148) & " [" & hraw(149) & " WR]")
            End If
            If hraw(159).Length > 1 Then
                editNAME1.Items.Add(hraw(159) & " [" & hraw(160) & " WR]")
                editNAME2.Items.Add(hraw(159) & " [" & hraw(160) & " WR]")
            End If
            If hraw(170).Length > 1 Then
                editNAME1.Items.Add(hraw(170) & " [" & hraw(171) & " WR]")
                editNAME2.Items.Add(hraw(170) & " [" & hraw(171) & " WR]")
            End If
            If hraw(181).Length > 1 Then
                editNAME1.Items.Add(hraw(181) & " [" & hraw(182) & " WR]")
                editNAME2.Items.Add(hraw(181) & " [" & hraw(182) & " WR]")
            End If
            If hraw(192).Length > 1 Then
                editNAME1.Items.Add(hraw(192) & " [" & hraw(193) & " WR]")
                editNAME2.Items.Add(hraw(192) & " [" & hraw(193) & " WR]")
            End If
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            ' Each selection string must stay character-for-character equal to the entry added
            ' above for the same slot. Otherwise the picker ends with no selection and falls
            ' through to the "(none)" fallback after the branches.
            If RBstarter1.Text = n1 Then
                editNAME1.SelectedItem = hraw(60) & " [" & hraw(61) & "]"
            ElseIf RBstarter1.Text = n2 Then
                editNAME1.SelectedItem = hraw(71) & " [" & hraw(72) & "]"
            ElseIf RBstarter1.Text = n3 Then
                editNAME1.SelectedItem = hraw(82) & " [" & hraw(83) & "]"
            ElseIf RBstarter1.Text = n4 Then
                editNAME1.SelectedItem = hraw(93) & " [" & hraw(94) & "]"
            ElseIf RBstarter1.Text = n5 Then
                editNAME1.SelectedItem = hraw(104) & " [" & hraw(105) & "]"
            ElseIf RBstarter1.Text = n6 Then
                editNAME1.SelectedItem = hraw(115) & " [" & hraw(116) & " WR]"
            ElseIf RBstarter1.Text = n7 Then
                editNAME1.SelectedItem = hraw(126) & " [" & hraw(127) & " WR]"
            ElseIf RBstarter1.Text = n8 Then
                editNAME1.SelectedItem = hraw(137) & " [" & hraw(138) & " WR]"
            ElseIf RBstarter1.Text = n9 Then
                editNAME1.SelectedItem = hraw(148) & " [" & hraw(149) & " WR]"
            ElseIf RBstarter1.Text = n10 Then
                editNAME1.SelectedItem = hraw(159) & " [" & hraw(160) & " WR]"
            ElseIf RBstarter1.Text = n11 Then
                editNAME1.SelectedItem = hraw(170) & " [" & hraw(171) & " WR]"
            ElseIf RBstarter1.Text = n12 Then
                editNAME1.SelectedItem = hraw(181) & " [" & hraw(182) & " WR]"
            ElseIf RBstarter1.Text = n13 Then
                editNAME1.SelectedItem = hraw(192) & " [" & hraw(193) & " WR]"
            Else
                If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
            End If

            ' RBstarter2 is matched against hraw names on its own, so its result does not depend
            ' on what RBstarter1 matched.
            If RBstarter2.Text = n1 Then
                editNAME2.SelectedItem = hraw(60) & " [" & hraw(61) & "]"
            ElseIf RBstarter2.Text = n2 Then
                editNAME2.SelectedItem = hraw(71) & " [" & hraw(72) & "]"
            ElseIf RBstarter2.Text = n3 Then
                editNAME2.SelectedItem = hraw(82) & " [" & hraw(83) & "]"
            ElseIf RBstarter2.Text = n4 Then
                editNAME2.SelectedItem = hraw(93) & " [" & hraw(94) & "]"
            ElseIf RBstarter2.Text = n5 Then
                editNAME2.SelectedItem = hraw(104) & " [" & hraw(105) & "]"
            ElseIf RBstarter2.Text = n6 Then
                editNAME2.SelectedItem = hraw(115) & " [" & hraw(116) & " WR]"
            ElseIf RBstarter2.Text = n7 Then
                editNAME2.SelectedItem = hraw(126) & " [" & hraw(127) & " WR]"
            ElseIf RBstarter2.Text = n8 Then
                editNAME2.SelectedItem = hraw(137) & " [" & hraw(138) & " WR]"
            ElseIf RBstarter2.Text = n9 Then
                editNAME2.SelectedItem = hraw(148) & " [" & hraw(149) & " WR]"
            ElseIf RBstarter2.Text = n10 Then
                editNAME2.SelectedItem = hraw(159) & " [" & hraw(160) & " WR]"
            ElseIf RBstarter2.Text = n11 Then
                editNAME2.SelectedItem = hraw(170) & " [" & hraw(171) & " WR]"
            ElseIf RBstarter2.Text = n12 Then
                editNAME2.SelectedItem = hraw(181) & " [" & hraw(182) & " WR]"
            ElseIf RBstarter2.Text = n13 Then
                editNAME2.SelectedItem = hraw(192) & " [" & hraw(193) & " WR]"
            Else
                If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
            End If
        End If

        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
        ' The four edit controls are shown last, once both lists and their selections are in
        ' place.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
    End Sub
    ''' <summary>
    ''' Sends a double-click on RBstarter2 to the same handler, so clicking either label opens both
    ''' slots. Nothing is passed because that handler does not read sender or e.
    ''' </summary>
    Private Sub RBstarter2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles RBstarter2.DoubleClick
        Label143_DoubleClick(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Sends a double-click on WRstarter3 to WRstarter1_DoubleClick. It passes Nothing for sender
    ''' and e, so the shared handler cannot tell which label was clicked.
    ''' </summary>
    Private Sub WRstarter3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles WRstarter3.DoubleClick

        WRstarter1_DoubleClick(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same forwarding for WRstarter2: it goes to WRstarter1_DoubleClick with Nothing for both
    ''' arguments, so all three of these labels open the same editor.
    ''' </summary>
    Private Sub WRstarter2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles WRstarter2.DoubleClick

        WRstarter1_DoubleClick(Nothing, Nothing)

    End Sub

End Class
