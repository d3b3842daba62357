' Runs when the first kick-returner label is double-clicked and sets up editors for both
' kick-returner slots, A and B. Every value is read from a string table: vraw when saveisV is True
' and hraw otherwise. Candidate names come from three fixed slot runs, and each is loaded into
' editNAME1 and editNAME2 as "name [tag]". Each combo then preselects the entry whose name equals
' the current text of KRstarter1 or KRstarter2. When nothing matches, or the rebuilt entry is not
' in the list, it falls back to "(none)". The combos and position boxes are made visible only
' after their contents and selections are set.
Imports System.Security.Cryptography.X509Certificates
Imports System.Media
Imports System.Security.Policy
Imports System.Math
Imports System.Reflection.Emit
Imports System.Security

Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One double-click on KRstarter1 prepares both rows: editNAME1 is matched against
    ''' KRstarter1.Text and editNAME2 against KRstarter2.Text, so the second label needs no handler
    ''' of its own to be edited.
    ''' </summary>
    Private Sub KRstarter1_DoubleClick(sender As Object, e As EventArgs) Handles KRstarter1.DoubleClick
        ' Called before the position boxes and lists are touched, so every change below happens
        ' after whatever Cleardepth does.
        Call Cleardepth()
        ' The thirteen kr variables hold names from slots 60 to 192 in steps of 11 (60, 71, 82,
        ' ... 192). They are the first candidates tried, in this order, when matching label text
        ' below.
        Dim kr1 As String, kr2 As String, kr3 As String, kr4 As String, kr5 As String, kr6 As String, kr7 As String, kr8 As String, kr9 As String, kr10 As String, kr11 As String, kr12 As String, kr13 As String
        ' The ten saki variables come from two other runs: kr1saki to kr6saki from 268 to 313 in
        ' steps of 9, and kr7saki to kr10saki from 203 to 218 in steps of 5.
        Dim kr1saki As String, kr2saki As String, kr3saki As String, kr4saki As String, kr5saki As String, kr6saki As String, kr7saki As String, kr8saki As String, kr9saki As String, kr10saki As String
        ' Row A pairs editPOS1 and editNAME1 with KRstarter1, and row B pairs editPOS2 and
        ' editNAME2 with KRstarter2.
        editPOS1.text = "KR A"
        editPOS2.text = "KR B"
        ' Both lists are emptied first, so repeated double-clicks rebuild them instead of
        ' appending the same entries again.
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        ' saveisV alone decides the source table. The two branches read the same slot numbers in
        ' the same order, so any slot or format change must be made in both.
        If saveisV = True Then
            ' Name slots of the RB and WR runs. Each name's tag sits 7 slots later, for example 60
            ' with 67 and 192 with 199.
            kr1 = vraw(60)
            kr2 = vraw(71)
            kr3 = vraw(82)
            kr4 = vraw(93)
            kr5 = vraw(104)
            kr6 = vraw(115)
            kr7 = vraw(126)
            kr8 = vraw(137)
            kr9 = vraw(148)
            kr10 = vraw(159)
            kr11 = vraw(170)
            kr12 = vraw(181)
            kr13 = vraw(192)
            ' kr1saki to kr6saki read the 268 run. kr7saki to kr10saki reuse the 203 run, so those
            ' four names come from the same slots as the first list entries added below.
            kr1saki = vraw(268)
            kr2saki = vraw(277)
            kr3saki = vraw(286)
            kr4saki = vraw(295)
            kr5saki = vraw(304)
            kr6saki = vraw(313)
            kr7saki = vraw(203)
            kr8saki = vraw(208)
            kr9saki = vraw(213)
            kr10saki = vraw(218)

            ' Both labels get the same colours: slots 10 to 12 give the text red, green and blue,
            ' and slots 7 to 9 give the background. Each string must convert to an integer from 0
            ' to 255, otherwise the conversion or Color.FromArgb throws before any list is filled.
            KRstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            KRstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            KRstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            KRstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            ' A slot is listed only when its name has at least two characters, so empty and
            ' one-character names never appear. Every slot read with .Length must hold a string
            ' rather than Nothing. In the 203 run the tag is the very next slot, for example 203
            ' with 204.
            If vraw(203).Length > 1 Then
                editNAME1.Items.Add(vraw(203) + " [" + vraw(204) + "]")
                editNAME2.Items.Add(vraw(203) + " [" + vraw(204) + "]")
            End If
            ' Second slot of the 203 run, 5 slots on, with its tag at 209.
            If vraw(208).Length > 1 Then
                editNAME1.Items.Add(vraw(208) + " [" + vraw(209) + "]")
                editNAME2.Items.Add(vraw(208) + " [" + vraw(209) + "]")
            End If
            If vraw(213).Length > 1 Then
                editNAME1.Items.Add(vraw(213) + " [" + vraw(214) + "]")
                editNAME2.Items.Add(vraw(213) + " [" + vraw(214) + "]")
            End If
            If vraw(218).Length > 1 Then
                editNAME1.Items.Add(vraw(218) + " [" + vraw(219) + "]")
                editNAME2.Items.Add(vraw(218) + " [" + vraw(219) + "]")
            End If
            ' In the 268 run the stride is 9 and the tag sits 5 slots after the name: 268 with
            ' 273, up to 313 with 318. These entries get no position suffix inside the brackets.
            If vraw(268).Length > 1 Then
                editNAME1.Items.Add(vraw(268) + " [" + vraw(273) + "]")
                editNAME2.Items.Add(vraw(268) + " [" + vraw(273) + "]")
            End If
            If vraw(277).Length > 1 Then
                editNAME1.Items.Add(vraw(277) + " [" + vraw(282) + "]")
                editNAME2.Items.Add(vraw(277) + " [" + vraw(282) + "]")
            End If
            If vraw(286).Length > 1 Then
                editNAME1.Items.Add(vraw(286) + " [" + vraw(291) + "]")
                editNAME2.Items.Add(vraw(286) + " [" + vraw(291) + "]")
            End If
            If vraw(295).Length > 1 Then
                editNAME1.Items.Add(vraw(295) + " [" + vraw(300) + "]")
                editNAME2.Items.Add(vraw(295) + " [" + vraw(300) + "]")
            End If
            If vraw(304).Length > 1 Then
                editNAME1.Items.Add(vraw(304) + " [" + vraw(309) + "]")
                editNAME2.Items.Add(vraw(304) + " [" + vraw(309) + "]")
            End If
            ' Last slot of the 268 run, the sixth, matching kr6saki.
            If vraw(313).Length > 1 Then
                editNAME1.Items.Add(vraw(313) + " [" + vraw(318) + "]")
                editNAME2.Items.Add(vraw(313) + " [" + vraw(318) + "]")
            End If

            ' WR entries have their name at 115 + 11k for k = 0 to 7, and their tag 7 slots later
            ' with " WR" appended. For example, k = 4 gives name 159 and tag 166, shown as "name
            ' [tag WR]".
            If vraw(115).Length > 1 Then
                editNAME1.Items.Add(vraw(115) + " [" + vraw(122) + " WR]")
                editNAME2.Items.Add(vraw(115) + " [" + vraw(122) + " WR]")
            End If
            If vraw(126).Length > 1 Then
                editNAME1.Items.Add(vraw(126) + " [" + vraw(133) + " WR]")
                editNAME2.Items.Add(vraw(126) + " [" + vraw(133) + " WR]")
            End If
            If vraw(137).Length > 1 Then
                editNAME1.Items.Add(vraw(137) + " [" + vraw(144) + " WR]")
                editNAME2.Items.Add(vraw(137) + " [" + vraw(144) + " WR]")
            End If
            If vraw(148).Length > 1 Then
                editNAME1.Items.Add(vraw(148) + " [" + vraw(155) + " WR]")
                editNAME2.Items.Add(vraw(148) + " [" + vraw(155) + " WR]")
            End If
            If vraw(159).Length > 1 Then
                editNAME1.Items.Add(vraw(159) + " [" + vraw(166) + " WR]")
                editNAME2.Items.Add(vraw(159) + " [" + vraw(166) + " WR]")
            End If
            If vraw(170).Length > 1 Then
                editNAME1.Items.Add(vraw(170) + " [" + vraw(177) + " WR]")
                editNAME2.Items.Add(vraw(170) + " [" + vraw(177) + " WR]")
            End If
            If vraw(181).Length > 1 Then
                editNAME1.Items.Add(vraw(181) + " [" + vraw(188) + " WR]")
                editNAME2.Items.Add(vraw(181) + " [" + vraw(188) + " WR]")
            End If
            ' Last WR slot, 115 + 11 x 7 = 192, which is also kr13.
            If vraw(192).Length > 1 Then
                editNAME1.Items.Add(vraw(192) + " [" + vraw(199) + " WR]")
                editNAME2.Items.Add(vraw(192) + " [" + vraw(199) + " WR]")
            End If
            ' RB entries are added last, even though kr1 to kr5 are matched first below. The order
            ' of the list and the order of matching are independent of each other.
            If vraw(60).Length > 1 Then
                editNAME1.Items.Add(vraw(60) + " [" + vraw(67) + " RB]")
                editNAME2.Items.Add(vraw(60) + " [" + vraw(67) + " RB]")
            End If
            If vraw(71).Length > 1 Then
                editNAME1.Items.Add(vraw(71) + " [" + vraw(78) + " RB]")
                editNAME2.Items.Add(vraw(71) + " [" + vraw(78) + " RB]")
            End If
            If vraw(82).Length > 1 Then
                editNAME1.Items.Add(vraw(82) + " [" + vraw(89) + " RB]")
                editNAME2.Items.Add(vraw(82) + " [" + vraw(89) + " RB]")
            End If
            If vraw(93).Length > 1 Then
                editNAME1.Items.Add(vraw(93) + " [" + vraw(100) + " RB]")
                editNAME2.Items.Add(vraw(93) + " [" + vraw(100) + " RB]")
            End If
            If vraw(104).Length > 1 Then
                editNAME1.Items.Add(vraw(104) + " [" + vraw(111) + " RB]")
                editNAME2.Items.Add(vraw(104) + " [" + vraw(111) + " RB]")
            End If
            ' "(none)" is always appended as the final item, so each list holds at least one entry
            ' and is never empty when a selection is set.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")

            ' The first variable equal to the label text wins, checked kr1 to kr13 and then
            ' kr1saki to kr10saki. If slots 60 and 115 hold the same name, the RB entry from 60 is
            ' chosen over the WR one. The target string is rebuilt with exactly the concatenation
            ' used in the Add calls, so a format change in one place must be mirrored in the
            ' other.
            If KRstarter1.Text = kr1 Then
                editNAME1.SelectedItem = vraw(60) + " [" + vraw(67) + " RB]"
            ElseIf KRstarter1.Text = kr2 Then
                editNAME1.SelectedItem = vraw(71) + " [" + vraw(78) + " RB]"
            ElseIf KRstarter1.Text = kr3 Then
                editNAME1.SelectedItem = vraw(82) + " [" + vraw(89) + " RB]"
            ElseIf KRstarter1.Text = kr4 Then
                editNAME1.SelectedItem = vraw(93) + " [" + vraw(100) + " RB]"
            ElseIf KRstarter1.Text = kr5 Then
                editNAME1.SelectedItem = vraw(104) + " [" + vraw(111) + " RB]"
            ElseIf KRstarter1.Text = kr6 Then
                editNAME1.SelectedItem = vraw(115) + " [" + vraw(122) + " WR]"
            ElseIf KRstarter1.Text = kr7 Then
                editNAME1.SelectedItem = vraw(126) + " [" + vraw(133) + " WR]"
            ElseIf KRstarter1.Text = kr8 Then
                editNAME1.SelectedItem = vraw(137) + " [" + vraw(144) + " WR]"
            ElseIf KRstarter1.Text = kr9 Then
                editNAME1.SelectedItem = vraw(148) + " [" + vraw(155) + " WR]"
            ElseIf KRstarter1.Text = kr10 Then
                editNAME1.SelectedItem = vraw(159) + " [" + vraw(166) + " WR]"
            ElseIf KRstarter1.Text = kr11 Then
                editNAME1.SelectedItem = vraw(170) + " [" + vraw(177) + " WR]"
            ElseIf KRstarter1.Text = kr12 Then
                editNAME1.SelectedItem = vraw(181) + " [" + vraw(188) + " WR]"
            ElseIf KRstarter1.Text = kr13 Then
                editNAME1.SelectedItem = vraw(192) + " [" + vraw(199) + " WR]"
            ElseIf KRstarter1.Text = kr1saki Then
                editNAME1.SelectedItem = vraw(268) + " [" + vraw(273) + "]"
            ElseIf KRstarter1.Text = kr2saki Then
                editNAME1.SelectedItem = vraw(277) + " [" + vraw(282) + "]"
            ElseIf KRstarter1.Text = kr3saki Then
                editNAME1.SelectedItem = vraw(286) + " [" + vraw(291) + "]"
            ElseIf KRstarter1.Text = kr4saki Then
                editNAME1.SelectedItem = vraw(295) + " [" + vraw(300) + "]"
            ElseIf KRstarter1.Text = kr5saki Then
                editNAME1.SelectedItem = vraw(304) + " [" + vraw(309) + "]"
            ElseIf KRstarter1.Text = kr6saki Then
                editNAME1.SelectedItem = vraw(313) + " [" + vraw(318) + "]"
            ElseIf KRstarter1.Text = kr7saki Then
                editNAME1.SelectedItem = vraw(203) + " [" + vraw(204) + "]"
            ElseIf KRstarter1.Text = kr8saki Then
                editNAME1.SelectedItem = vraw(208) + " [" + vraw(209) + "]"
            ElseIf KRstarter1.Text = kr9saki Then
                editNAME1.SelectedItem = vraw(213) + " [" + vraw(214) + "]"
            ElseIf KRstarter1.Text = kr10saki Then
                editNAME1.SelectedItem = vraw(218) + " [" + vraw(219) + "]"
            Else
                ' Count is at least one here because "(none)" was just added, so this check always
                ' passes.
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
            ' Same match chain for the second label against the same list contents, so both combos
            ' can end up preselecting the same player.
            If KRstarter2.Text = kr1 Then
                editNAME2.SelectedItem = vraw(60) + " [" + vraw(67) + " RB]"
            ElseIf KRstarter2.Text = kr2 Then
                editNAME2.SelectedItem = vraw(71) + " [" + vraw(78) + " RB]"
            ElseIf KRstarter2.Text = kr3 Then
                editNAME2.SelectedItem = vraw(82) + " [" + vraw(89) + " RB]"
            ElseIf KRstarter2.Text = kr4 Then
                editNAME2.SelectedItem = vraw(93) + " [" + vraw(100) + " RB]"
            ElseIf KRstarter2.Text = kr5 Then
                editNAME2.SelectedItem = vraw(104) + " [" + vraw(111) + " RB]"
            ElseIf KRstarter2.Text = kr6 Then
                editNAME2.SelectedItem = vraw(115) + " [" + vraw(122) + " WR]"
            ElseIf KRstarter2.Text = kr7 Then
                editNAME2.SelectedItem = vraw(126) + " [" + vraw(133) + " WR]"
            ElseIf KRstarter2.Text = kr8 Then
                editNAME2.SelectedItem = vraw(137) + " [" + vraw(144) + " WR]"
            ElseIf KRstarter2.Text = kr9 Then
                editNAME2.SelectedItem = vraw(148) + " [" + vraw(155) + " WR]"
            ElseIf KRstarter2.Text = kr10 Then
                editNAME2.SelectedItem = vraw(159) + " [" + vraw(166) + " WR]"
            ElseIf KRstarter2.Text = kr11 Then
                editNAME2.SelectedItem = vraw(170) + " [" + vraw(177) + " WR]"
            ElseIf KRstarter2.Text = kr12 Then
                editNAME2.SelectedItem = vraw(181) + " [" + vraw(188) + " WR]"
            ElseIf KRstarter2.Text = kr13 Then
                editNAME2.SelectedItem = vraw(192) + " [" + vraw(199) + " WR]"
            ElseIf KRstarter2.Text = kr1saki Then
                editNAME2.SelectedItem = vraw(268) + " [" + vraw(273) + "]"
            ElseIf KRstarter2.Text = kr2saki Then
                editNAME2.SelectedItem = vraw(277) + " [" + vraw(282) + "]"
            ElseIf KRstarter2.Text = kr3saki Then
                editNAME2.SelectedItem = vraw(286) + " [" + vraw(291) + "]"
            ElseIf KRstarter2.Text = kr4saki Then
                editNAME2.SelectedItem = vraw(295) + " [" + vraw(300) + "]"
            ElseIf KRstarter2.Text = kr5saki Then
                editNAME2.SelectedItem = vraw(304) + " [" + vraw(309) + "]"
            ElseIf KRstarter2.Text = kr6saki Then
                editNAME2.SelectedItem = vraw(313) + " [" + vraw(318) + "]"
            ElseIf KRstarter2.Text = kr7saki Then
                editNAME2.SelectedItem = vraw(203) + " [" + vraw(204) + "]"
            ElseIf KRstarter2.Text = kr8saki Then
                editNAME2.SelectedItem = vraw(208) + " [" + vraw(209) + "]"
            ElseIf KRstarter2.Text = kr9saki Then
                editNAME2.SelectedItem = vraw(213) + " [" + vraw(214) + "]"
            ElseIf KRstarter2.Text = kr10saki Then
                editNAME2.SelectedItem = vraw(218) + " [" + vraw(219) + "]"
            Else
                ' As above, "(none)" is always present by this point, so the fallback selection
                ' succeeds.
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
        Else
            ' hraw branch: same slots, strides, tag offsets and match order as the vraw branch,
            ' differing only in the table read.
            kr1 = hraw(60)
            kr2 = hraw(71)
            kr3 = hraw(82)
            kr4 = hraw(93)
            kr5 = hraw(104)
            kr6 = hraw(115)
            kr7 = hraw(126)
            kr8 = hraw(137)
            kr9 = hraw(148)
            kr10 = hraw(159)
            kr11 = hraw(170)
            kr12 = hraw(181)
            kr13 = hraw(192)
            kr1saki = hraw(268)
            kr2saki = hraw(277)
            kr3saki = hraw(286)
            kr4saki = hraw(295)
            kr5saki = hraw(304)
            kr6saki = hraw(313)
            kr7saki = hraw(203)
            kr8saki = hraw(208)
            kr9saki = hraw(213)
            kr10saki = hraw(218)

            ' Colour slots 7 to 12 of hraw have the same meaning and the same 0 to 255 requirement
            ' as in vraw.
            KRstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            KRstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            KRstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            KRstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            ' Each name needs at least two characters to be listed. Tags follow the same offsets
            ' as before: +1 for the 203 run, +5 for the 268 run, and +7 for the RB and WR runs.
            If hraw(203).Length > 1 Then
                editNAME1.Items.Add(hraw(203) + " [" + hraw(204) + "]")
                editNAME2.Items.Add(hraw(203) + " [" + hraw(204) + "]")
            End If
            If hraw(208).Length > 1 Then
                editNAME1.Items.Add(hraw(208) + " [" + hraw(209) + "]")
                editNAME2.Items.Add(hraw(208) + " [" + hraw(209) + "]")
            End If
            If hraw(213).Length > 1 Then
                editNAME1.Items.Add(hraw(213) + " [" + hraw(214) + "]")
                editNAME2.Items.Add(hraw(213) + " [" + hraw(214) + "]")
            End If
            If hraw(218).Length > 1 Then
                editNAME1.Items.Add(hraw(218) + " [" + hraw(219) + "]")
                editNAME2.Items.Add(hraw(218) + " [" + hraw(219) + "]")
            End If
            If hraw(268).Length > 1 Then
                editNAME1.Items.Add(hraw(268) + " [" + hraw(273) + "]")
                editNAME2.Items.Add(hraw(268) + " [" + hraw(273) + "]")
            End If
            If hraw(277).Length > 1 Then
                editNAME1.Items.Add(hraw(277) + " [" + hraw(282) + "]")
                editNAME2.Items.Add(hraw(277) + " [" + hraw(282) + "]")
            End If
            If hraw(286).Length > 1 Then
                editNAME1.Items.Add(hraw(286) + " [" + hraw(291) + "]")
                editNAME2.Items.Add(hraw(286) + " [" + hraw(291) + "]")
            End If
            If hraw(295).Length > 1 Then
                editNAME1.Items.Add(hraw(295) + " [" + hraw(300) + "]")
                editNAME2.Items.Add(hraw(295) + " [" + hraw(300) + "]")
            End If
            If hraw(304).Length > 1 Then
                editNAME1.Items.Add(hraw(304) + " [" + hraw(309) + "]")
                editNAME2.Items.Add(hraw(304) + " [" + hraw(309) + "]")
            End If
            If hraw(313).Length > 1 Then
                editNAME1.Items.Add(hraw(313) + " [" + hraw(318) + "]")
                editNAME2.Items.Add(hraw(313) + " [" + hraw(318) + "]")
            End If

            ' WR run from hraw: names at 115 to 192 in steps of 11, each shown with its +7 tag and
            ' " WR".
            If hraw(115).Length > 1 Then
                editNAME1.Items.Add(hraw(115) + " [" + hraw(122) + " WR]")
                editNAME2.Items.Add(hraw(115) + " [" + hraw(122) + " WR]")
            End If
            If hraw(126).Length > 1 Then
                editNAME1.Items.Add(hraw(126) + " [" + hraw(133) + " WR]")
                editNAME2.Items.Add(hraw(126) + " [" + hraw(133) + " WR]")
            End If
            If hraw(137).Length > 1 Then
                editNAME1.Items.Add(hraw(137) + " [" + hraw(144) + " WR]")
                editNAME2.Items.Add(hraw(137) + " [" + hraw(144) + " WR]")
            End If
            If hraw(148).Length > 1 Then
                editNAME1.Items.Add(hraw(148) + " [" + hraw(155) + " WR]")
                editNAME2.Items.Add(hraw(148) + " [" + hraw(155) + " WR]")
            End If
            If hraw(159).Length > 1 Then
                editNAME1.Items.Add(hraw(159) + " [" + hraw(166) + " WR]")
                editNAME2.Items.Add(hraw(159) + " [" + hraw(166) + " WR]")
            End If
            If hraw(170).Length > 1 Then
                editNAME1.Items.Add(hraw(170) + " [" + hraw(177) + " WR]")
                editNAME2.Items.Add(hraw(170) + " [" + hraw(177) + " WR]")
            End If
            If hraw(181).Length > 1 Then
                editNAME1.Items.Add(hraw(181) + " [" + hraw(188) + " WR]")
                editNAME2.Items.Add(hraw(181) + " [" + hraw(188) + " WR]")
            End If
            If hraw(192).Length > 1 Then
                editNAME1.Items.Add(hraw(192) + " [" + hraw(199) + " WR]")
                editNAME2.Items.Add(hraw(192) + " [" + hraw(199) + " WR]")
            End If
            ' RB run from hraw: names at 60 to 104 in steps of 11, each shown with its +7 tag and
            ' " RB".
            If hraw(60).Length > 1 Then
                editNAME1.Items.Add(hraw(60) + " [" + hraw(67) + " RB]")
                editNAME2.Items.Add(hraw(60) + " [" + hraw(67) + " RB]")
            End If
            If hraw(71).Length > 1 Then
                editNAME1.Items.Add(hraw(71) + " [" + hraw(78) + " RB]")
                editNAME2.Items.Add(hraw(71) + " [" + hraw(78) + " RB]")
            End If
            If hraw(82).Length > 1 Then
                editNAME1.Items.Add(hraw(82) + " [" + hraw(89) + " RB]")
                editNAME2.Items.Add(hraw(82) + " [" + hraw(89) + " RB]")
            End If
            If hraw(93).Length > 1 Then
                editNAME1.Items.Add(hraw(93) + " [" + hraw(100) + " RB]")
                editNAME2.Items.Add(hraw(93) + " [" + hraw(100) + " RB]")
            End If
            If hraw(104).Length > 1 Then
                editNAME1.Items.Add(hraw(104) + " [" + hraw(111) + " RB]")
                editNAME2.Items.Add(hraw(104) + " [" + hraw(111) + " RB]")
            End If
            ' The final "(none)" item gives the fallback selections below something to select.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")

            ' A name too short to be listed can still match here. For example, an empty KRstarter1
            ' label equals an empty hraw(60), which builds " [" + hraw(67) + " RB]", a string that
            ' was never added to the list.
            If KRstarter1.Text = kr1 Then
                editNAME1.SelectedItem = hraw(60) + " [" + hraw(67) + " RB]"
            ElseIf KRstarter1.Text = kr2 Then
                editNAME1.SelectedItem = hraw(71) + " [" + hraw(78) + " RB]"
            ElseIf KRstarter1.Text = kr3 Then
                editNAME1.SelectedItem = hraw(82) + " [" + hraw(89) + " RB]"
            ElseIf KRstarter1.Text = kr4 Then
                editNAME1.SelectedItem = hraw(93) + " [" + hraw(100) + " RB]"
            ElseIf KRstarter1.Text = kr5 Then
                editNAME1.SelectedItem = hraw(104) + " [" + hraw(111) + " RB]"
            ElseIf KRstarter1.Text = kr6 Then
                editNAME1.SelectedItem = hraw(115) + " [" + hraw(122) + " WR]"
            ElseIf KRstarter1.Text = kr7 Then
                editNAME1.SelectedItem = hraw(126) + " [" + hraw(133) + " WR]"
            ElseIf KRstarter1.Text = kr8 Then
                editNAME1.SelectedItem = hraw(137) + " [" + hraw(144) + " WR]"
            ElseIf KRstarter1.Text = kr9 Then
                editNAME1.SelectedItem = hraw(148) + " [" + hraw(155) + " WR]"
            ElseIf KRstarter1.Text = kr10 Then
                editNAME1.SelectedItem = hraw(159) + " [" + hraw(166) + " WR]"
            ElseIf KRstarter1.Text = kr11 Then
                editNAME1.SelectedItem = hraw(170) + " [" + hraw(177) + " WR]"
            ElseIf KRstarter1.Text = kr12 Then
                editNAME1.SelectedItem = hraw(181) + " [" + hraw(188) + " WR]"
            ElseIf KRstarter1.Text = kr13 Then
                editNAME1.SelectedItem = hraw(192) + " [" + hraw(199) + " WR]"
            ElseIf KRstarter1.Text = kr1saki Then
                editNAME1.SelectedItem = hraw(268) + " [" + hraw(273) + "]"
            ElseIf KRstarter1.Text = kr2saki Then
                editNAME1.SelectedItem = hraw(277) + " [" + hraw(282) + "]"
            ElseIf KRstarter1.Text = kr3saki Then
                editNAME1.SelectedItem = hraw(286) + " [" + hraw(291) + "]"
            ElseIf KRstarter1.Text = kr4saki Then
                editNAME1.SelectedItem = hraw(295) + " [" + hraw(300) + "]"
            ElseIf KRstarter1.Text = kr5saki Then
                editNAME1.SelectedItem = hraw(304) + " [" + hraw(309) + "]"
            ElseIf KRstarter1.Text = kr6saki Then
                editNAME1.SelectedItem = hraw(313) + " [" + hraw(318) + "]"
            ElseIf KRstarter1.Text = kr7saki Then
                editNAME1.SelectedItem = hraw(203) + " [" + hraw(204) + "]"
            ElseIf KRstarter1.Text = kr8saki Then
                editNAME1.SelectedItem = hraw(208) + " [" + hraw(209) + "]"
            ElseIf KRstarter1.Text = kr9saki Then
                editNAME1.SelectedItem = hraw(213) + " [" + hraw(214) + "]"
            ElseIf KRstarter1.Text = kr10saki Then
                editNAME1.SelectedItem = hraw(218) + " [" + hraw(219) + "]"
            Else
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
            ' Row B is matched independently of row A using the same hraw-built list, so each
            ' row's result depends only on its own label text.
            If KRstarter2.Text = kr1 Then
                editNAME2.SelectedItem = hraw(60) + " [" + hraw(67) + " RB]"
            ElseIf KRstarter2.Text = kr2 Then
                editNAME2.SelectedItem = hraw(71) + " [" + hraw(78) + " RB]"
            ElseIf KRstarter2.Text = kr3 Then
                editNAME2.SelectedItem = hraw(82) + " [" + hraw(89) + " RB]"
            ElseIf KRstarter2.Text = kr4 Then
                editNAME2.SelectedItem = hraw(93) + " [" + hraw(100) + " RB]"
            ElseIf KRstarter2.Text = kr5 Then
                editNAME2.SelectedItem = hraw(104) + " [" + hraw(111) + " RB]"
            ElseIf KRstarter2.Text = kr6 Then
                editNAME2.SelectedItem = hraw(115) + " [" + hraw(122) + " WR]"
            ElseIf KRstarter2.Text = kr7 Then
                editNAME2.SelectedItem = hraw(126) + " [" + hraw(133) + " WR]"
            ElseIf KRstarter2.Text = kr8 Then
                editNAME2.SelectedItem = hraw(137) + " [" + hraw(144) + " WR]"
            ElseIf KRstarter2.Text = kr9 Then
                editNAME2.SelectedItem = hraw(148) + " [" + hraw(155) + " WR]"
            ElseIf KRstarter2.Text = kr10 Then
                editNAME2.SelectedItem = hraw(159) + " [" + hraw(166) + " WR]"
            ElseIf KRstarter2.Text = kr11 Then
                editNAME2.SelectedItem = hraw(170) + " [" + hraw(177) + " WR]"
            ElseIf KRstarter2.Text = kr12 Then
                editNAME2.SelectedItem = hraw(181) + " [" + hraw(188) + " WR]"
            ElseIf KRstarter2.Text = kr13 Then
                editNAME2.SelectedItem = hraw(192) + " [" + hraw(199) + " WR]"
            ElseIf KRstarter2.Text = kr1saki Then
                editNAME2.SelectedItem = hraw(268) + " [" + hraw(273) + "]"
            ElseIf KRstarter2.Text = kr2saki Then
                editNAME2.SelectedItem = hraw(277) + " [" + hraw(282) + "]"
            ElseIf KRstarter2.Text = kr3saki Then
                editNAME2.SelectedItem = hraw(286) + " [" + hraw(291) + "]"
            ElseIf KRstarter2.Text = kr4saki Then
                editNAME2.SelectedItem = hraw(295) + " [" + hraw(300) + "]"
            ElseIf KRstarter2.Text = kr5saki Then
                editNAME2.SelectedItem = hraw(304) + " [" + hraw(309) + "]"
            ElseIf KRstarter2.Text = kr6saki Then
                editNAME2.SelectedItem = hraw(313) + " [" + hraw(318) + "]"
            ElseIf KRstarter2.Text = kr7saki Then
                editNAME2.SelectedItem = hraw(203) + " [" + hraw(204) + "]"
            ElseIf KRstarter2.Text = kr8saki Then
                editNAME2.SelectedItem = hraw(208) + " [" + hraw(209) + "]"
            ElseIf KRstarter2.Text = kr9saki Then
                editNAME2.SelectedItem = hraw(213) + " [" + hraw(214) + "]"
            ElseIf KRstarter2.Text = kr10saki Then
                editNAME2.SelectedItem = hraw(218) + " [" + hraw(219) + "]"
            Else
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
        End If
        ' A label that matched a name left out of the list selects nothing; fall back as the Else does.
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
        ' Both checks run after either branch, so they cover the vraw and hraw paths alike.
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
        ' The controls are shown only once their items and selections are set, so they first
        ' appear already populated rather than empty.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
    End Sub

End Class
