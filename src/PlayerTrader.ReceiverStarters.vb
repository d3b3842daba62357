Imports WindowsApplication1.Module1

Partial Public Class PlayerTrader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the three wide receiver pickers from one team's player table. vraw is read when
    ''' saveisV is True and hraw otherwise; the two branches differ only in that source.
    ''' </summary>
    Private Sub WRstarter1_DoubleClick(sender As Object, e As EventArgs) Handles WRstarter1.DoubleClick
        ' Runs first, before any label text, list clearing or colour change in this handler, so
        ' everything that follows is applied on top of whatever it leaves behind.
        Cleardepth()
        ' The three labels get the same fixed texts on every double-click, whichever table is
        ' read, and label N stays paired with picker editNAMEN and slot WRstarterN throughout this
        ' handler.
        editPOS1.Text = "WR A"
        editPOS2.Text = "WR B"
        editPOS3.Text = "WR C"
        ' The lists are cleared before refilling, because each double-click would otherwise append
        ' another copy of every player.
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        '-----set pos1
        If saveisV Then
            ' Thirteen locals, one per player record, hold the bare names that the three selection
            ' chains compare against each slot's text.
            Dim hBRBS As String
            Dim hBRBD2 As String
            Dim hBRBD3 As String
            Dim hBRBR As String
            Dim hBRBT As String
            Dim hBRBL As String
            Dim hBRBQ As String
            ' hBWR1 to hBWR6 take the six records from 115 to 170, hBRBL and hBRBQ take 181 and
            ' 192, and the remaining five take 60 to 104.
            Dim hBWR1 As String
            Dim hBWR2 As String
            Dim hBWR3 As String
            Dim hBWR4 As String
            Dim hBWR5 As String
            Dim hBWR6 As String
            ' Player records sit 11 entries apart, with the name at the base index and the
            ' bracketed value five entries later, so 115 pairs with 120 and 126 with 131. These
            ' locals must use the same base indexes as the list items below, or a starter could
            ' match a name whose item text was built from other entries.
            hBRBS = vraw(60)
            ' The bases climb by 11 with no gaps, from 60 through 71, 82, 93 and 104 up to 192, so
            ' thirteen records are read in all.
            hBRBD2 = vraw(71)
            hBRBD3 = vraw(82)
            hBRBR = vraw(93)
            hBRBT = vraw(104)
            hBWR1 = vraw(115)
            hBWR2 = vraw(126)
            hBWR3 = vraw(137)
            hBWR4 = vraw(148)
            hBWR5 = vraw(159)
            hBWR6 = vraw(170)
            hBRBL = vraw(181)
            ' 192 is the highest base, and its bracketed value at 197 is the highest entry this
            ' branch reads, so vraw has to reach at least index 197.
            hBRBQ = vraw(192)
            ' FromArgb takes red, green, blue: entries 10 to 12 give the text colour and 7 to 9
            ' the background. The entries are converted to Integer here, so each must hold a whole
            ' number from 0 to 255 or the call throws.
            WRstarter1.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            ' Entry 7 is red, 8 green and 9 blue for the background, so the values 0, 0 and 128
            ' would give a dark blue.
            WRstarter1.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            ' All three slots receive the same team colours, not only the slot that was
            ' double-clicked.
            WRstarter2.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            WRstarter2.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            WRstarter3.ForeColor = Color.FromArgb(vraw(10), vraw(11), vraw(12))
            WRstarter3.BackColor = Color.FromArgb(vraw(7), vraw(8), vraw(9))
            '------------Pos1---------------
            'wr putin list
            If vraw(115).Length > 1 Then
                ' An item reads "name [value]", so name "AB" with vraw(120) = "7" gives "AB [7]".
                ' The selection code below rebuilds this exact text, so any change to the format
                ' has to be made in both places.
                editNAME1.Items.Add(vraw(115) & " [" & vraw(120) & "]")
                ' The same text goes into all three pickers, so each list ends up with identical
                ' items in identical order, and any listed player can be chosen for any of the
                ' three slots.
                editNAME2.Items.Add(vraw(115) & " [" & vraw(120) & "]")
                editNAME3.Items.Add(vraw(115) & " [" & vraw(120) & "]")
            End If


            ' The length test looks only at the name entry, and the bracketed value is added as it
            ' stands, so an empty value still produces an item such as "AB []".
            If vraw(126).Length > 1 Then
                editNAME1.Items.Add(vraw(126) & " [" & vraw(131) & "]")
                editNAME2.Items.Add(vraw(126) & " [" & vraw(131) & "]")
                editNAME3.Items.Add(vraw(126) & " [" & vraw(131) & "]")
            End If


            If vraw(137).Length > 1 Then
                editNAME1.Items.Add(vraw(137) & " [" & vraw(142) & "]")
                editNAME2.Items.Add(vraw(137) & " [" & vraw(142) & "]")
                editNAME3.Items.Add(vraw(137) & " [" & vraw(142) & "]")
            End If


            ' A one-character name such as "A" fails the Length > 1 test, so that record is left
            ' out of all three pickers, even if a slot currently shows that name.
            If vraw(148).Length > 1 Then
                editNAME1.Items.Add(vraw(148) & " [" & vraw(153) & "]")
                editNAME2.Items.Add(vraw(148) & " [" & vraw(153) & "]")
                editNAME3.Items.Add(vraw(148) & " [" & vraw(153) & "]")
            End If


            If vraw(159).Length > 1 Then
                editNAME1.Items.Add(vraw(159) & " [" & vraw(164) & "]")
                editNAME2.Items.Add(vraw(159) & " [" & vraw(164) & "]")
                editNAME3.Items.Add(vraw(159) & " [" & vraw(164) & "]")
            End If


            If vraw(170).Length > 1 Then
                editNAME1.Items.Add(vraw(170) & " [" & vraw(175) & "]")
                editNAME2.Items.Add(vraw(170) & " [" & vraw(175) & "]")
                editNAME3.Items.Add(vraw(170) & " [" & vraw(175) & "]")
            End If


            'rb
            If vraw(181).Length > 1 Then
                ' Records 181 and 192 are added straight after the six from 115 to 170, so these
                ' eight players come before any of the five records stored at 60 to 104.
                editNAME1.Items.Add(vraw(181) & " [" & vraw(186) & "]")
                editNAME2.Items.Add(vraw(181) & " [" & vraw(186) & "]")
                editNAME3.Items.Add(vraw(181) & " [" & vraw(186) & "]")
            End If


            If vraw(192).Length > 1 Then
                ' Like record 181, record 192 gets no suffix, so name "AB" with entry 197 = "3"
                ' lists as "AB [3]".
                editNAME1.Items.Add(vraw(192) & " [" & vraw(197) & "]")
                editNAME2.Items.Add(vraw(192) & " [" & vraw(197) & "]")
                editNAME3.Items.Add(vraw(192) & " [" & vraw(197) & "]")
            End If


            If vraw(60).Length > 1 Then
                ' Entries 60 to 104 carry " RB" inside the brackets, so "AB" with vraw(65) = "7"
                ' lists as "AB [7 RB]". Entries 181 and 192 get no suffix, even though they sit
                ' under the rb heading.
                editNAME1.Items.Add(vraw(60) & " [" & vraw(65) & " RB]")
                editNAME2.Items.Add(vraw(60) & " [" & vraw(65) & " RB]")
                editNAME3.Items.Add(vraw(60) & " [" & vraw(65) & " RB]")
            End If


            ' The list order differs from the storage order: entries 60 to 104 are read into
            ' locals first but added last, just ahead of "(none)".
            If vraw(71).Length > 1 Then
                editNAME1.Items.Add(vraw(71) & " [" & vraw(76) & " RB]")
                editNAME2.Items.Add(vraw(71) & " [" & vraw(76) & " RB]")
                editNAME3.Items.Add(vraw(71) & " [" & vraw(76) & " RB]")
            End If


            If vraw(82).Length > 1 Then
                editNAME1.Items.Add(vraw(82) & " [" & vraw(87) & " RB]")
                editNAME2.Items.Add(vraw(82) & " [" & vraw(87) & " RB]")
                editNAME3.Items.Add(vraw(82) & " [" & vraw(87) & " RB]")
            End If


            If vraw(93).Length > 1 Then
                editNAME1.Items.Add(vraw(93) & " [" & vraw(98) & " RB]")
                editNAME2.Items.Add(vraw(93) & " [" & vraw(98) & " RB]")
                editNAME3.Items.Add(vraw(93) & " [" & vraw(98) & " RB]")
            End If


            ' When all thirteen names pass the length test, each picker holds thirteen players
            ' plus "(none)", fourteen items in all, and each skipped name lowers that count by
            ' one.
            If vraw(104).Length > 1 Then
                editNAME1.Items.Add(vraw(104) & " [" & vraw(109) & " RB]")
                editNAME2.Items.Add(vraw(104) & " [" & vraw(109) & " RB]")
                editNAME3.Items.Add(vraw(104) & " [" & vraw(109) & " RB]")
            End If

            ' "(none)" is added last to every picker, so it always follows the players and always
            ' exists as the fallback selection.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")

            ' The slot text is compared with the bare name, not the listed "name [value]" text.
            ' The first match wins, in the order 115 to 170, then 181 and 192, then 60 to 104.
            ' When two entries share a name, the earlier one in this order is selected.
            If WRstarter1.Text = "" Then
                ' Because empty text is checked first, a blank slot cannot match a record whose
                ' name is empty. Such a record was never listed, so selecting its text would find
                ' no item.
                editNAME1.SelectedItem = "(none)"
            ElseIf WRstarter1.Text = hBWR1 Then
                ' If the slot shows a one-character name that was skipped above, this branch still
                ' runs and asks for an item text that is not in the list, and no later step
                ' revisits the selection.
                editNAME1.SelectedItem = vraw(115) & " [" & vraw(120) & "]"
            ElseIf WRstarter1.Text = hBWR2 Then
                editNAME1.SelectedItem = vraw(126) & " [" & vraw(131) & "]"
            ElseIf WRstarter1.Text = hBWR3 Then
                editNAME1.SelectedItem = vraw(137) & " [" & vraw(142) & "]"
            ElseIf WRstarter1.Text = hBWR4 Then
                editNAME1.SelectedItem = vraw(148) & " [" & vraw(153) & "]"
            ElseIf WRstarter1.Text = hBWR5 Then
                editNAME1.SelectedItem = vraw(159) & " [" & vraw(164) & "]"
            ElseIf WRstarter1.Text = hBWR6 Then
                editNAME1.SelectedItem = vraw(170) & " [" & vraw(175) & "]"
            ElseIf WRstarter1.Text = hBRBL Then
                editNAME1.SelectedItem = vraw(181) & " [" & vraw(186) & "]"
            ElseIf WRstarter1.Text = hBRBQ Then
                editNAME1.SelectedItem = vraw(192) & " [" & vraw(197) & "]"
            ElseIf WRstarter1.Text = hBRBS Then
                ' RB-suffixed records are tried only after all eight unsuffixed names fail. So if
                ' entries 60 and 115 hold the same name, the slot selects the 115 item.
                editNAME1.SelectedItem = vraw(60) & " [" & vraw(65) & " RB]"
            ElseIf WRstarter1.Text = hBRBD2 Then
                editNAME1.SelectedItem = vraw(71) & " [" & vraw(76) & " RB]"
            ElseIf WRstarter1.Text = hBRBD3 Then
                editNAME1.SelectedItem = vraw(82) & " [" & vraw(87) & " RB]"
            ElseIf WRstarter1.Text = hBRBR Then
                editNAME1.SelectedItem = vraw(93) & " [" & vraw(98) & " RB]"
            ElseIf WRstarter1.Text = hBRBT Then
                editNAME1.SelectedItem = vraw(104) & " [" & vraw(109) & " RB]"
            Else
                ' Reached when the slot's text matches none of the thirteen names.
                If editNAME1.Items.Count > 0 Then
                    ' "(none)" is always in the list by this point, so the count test always
                    ' passes, and the fallback here is "(none)" rather than the first player.
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
            '-----set pos2
            If WRstarter2.Text = "" Then
                ' Slot two is matched on its own, apart from slot one. If two slots show the same
                ' name, both pickers select that player, and nothing here stops one player being
                ' chosen twice.
                editNAME2.SelectedItem = "(none)"
            ElseIf WRstarter2.Text = hBWR1 Then
                editNAME2.SelectedItem = vraw(115) & " [" & vraw(120) & "]"
            ElseIf WRstarter2.Text = hBWR2 Then
                editNAME2.SelectedItem = vraw(126) & " [" & vraw(131) & "]"
            ElseIf WRstarter2.Text = hBWR3 Then
                editNAME2.SelectedItem = vraw(137) & " [" & vraw(142) & "]"
            ElseIf WRstarter2.Text = hBWR4 Then
                editNAME2.SelectedItem = vraw(148) & " [" & vraw(153) & "]"
            ElseIf WRstarter2.Text = hBWR5 Then
                editNAME2.SelectedItem = vraw(159) & " [" & vraw(164) & "]"
            ElseIf WRstarter2.Text = hBWR6 Then
                editNAME2.SelectedItem = vraw(170) & " [" & vraw(175) & "]"
            ElseIf WRstarter2.Text = hBRBL Then
                editNAME2.SelectedItem = vraw(181) & " [" & vraw(186) & "]"
            ElseIf WRstarter2.Text = hBRBQ Then
                editNAME2.SelectedItem = vraw(192) & " [" & vraw(197) & "]"
            ElseIf WRstarter2.Text = hBRBS Then
                editNAME2.SelectedItem = vraw(60) & " [" & vraw(65) & " RB]"
            ElseIf WRstarter2.Text = hBRBD2 Then
                editNAME2.SelectedItem = vraw(71) & " [" & vraw(76) & " RB]"
            ElseIf WRstarter2.Text = hBRBD3 Then
                editNAME2.SelectedItem = vraw(82) & " [" & vraw(87) & " RB]"
            ElseIf WRstarter2.Text = hBRBR Then
                editNAME2.SelectedItem = vraw(93) & " [" & vraw(98) & " RB]"
            ElseIf WRstarter2.Text = hBRBT Then
                editNAME2.SelectedItem = vraw(104) & " [" & vraw(109) & " RB]"
            Else
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
            '-----set pos3
            If WRstarter3.Text = "" Then
                ' Slot three repeats the same thirteen-way order. Any reordering should be made in
                ' all three chains, or a shared name could resolve to different records in
                ' different slots.
                editNAME3.SelectedItem = "(none)"
            ElseIf WRstarter3.Text = hBWR1 Then
                editNAME3.SelectedItem = vraw(115) & " [" & vraw(120) & "]"
            ElseIf WRstarter3.Text = hBWR2 Then
                editNAME3.SelectedItem = vraw(126) & " [" & vraw(131) & "]"
            ElseIf WRstarter3.Text = hBWR3 Then
                editNAME3.SelectedItem = vraw(137) & " [" & vraw(142) & "]"
            ElseIf WRstarter3.Text = hBWR4 Then
                editNAME3.SelectedItem = vraw(148) & " [" & vraw(153) & "]"
            ElseIf WRstarter3.Text = hBWR5 Then
                editNAME3.SelectedItem = vraw(159) & " [" & vraw(164) & "]"
            ElseIf WRstarter3.Text = hBWR6 Then
                editNAME3.SelectedItem = vraw(170) & " [" & vraw(175) & "]"
            ElseIf WRstarter3.Text = hBRBL Then
                editNAME3.SelectedItem = vraw(181) & " [" & vraw(186) & "]"
            ElseIf WRstarter3.Text = hBRBQ Then
                editNAME3.SelectedItem = vraw(192) & " [" & vraw(197) & "]"
            ElseIf WRstarter3.Text = hBRBS Then
                editNAME3.SelectedItem = vraw(60) & " [" & vraw(65) & " RB]"
            ElseIf WRstarter3.Text = hBRBD2 Then
                editNAME3.SelectedItem = vraw(71) & " [" & vraw(76) & " RB]"
            ElseIf WRstarter3.Text = hBRBD3 Then
                editNAME3.SelectedItem = vraw(82) & " [" & vraw(87) & " RB]"
            ElseIf WRstarter3.Text = hBRBR Then
                editNAME3.SelectedItem = vraw(93) & " [" & vraw(98) & " RB]"
            ElseIf WRstarter3.Text = hBRBT Then
                editNAME3.SelectedItem = vraw(104) & " [" & vraw(109) & " RB]"
            Else
                If editNAME3.Items.Count > 0 Then
                    editNAME3.SelectedItem = "(none)"
                End If
            End If
        Else
            ' Same steps as the vraw branch above, reading hraw instead. Keep the index lists of
            ' both branches identical when changing either.
            Dim hBRBS As String
            Dim hBRBD2 As String
            Dim hBRBD3 As String
            Dim hBRBR As String
            Dim hBRBT As String
            Dim hBRBL As String
            Dim hBRBQ As String
            Dim hBWR1 As String
            Dim hBWR2 As String
            Dim hBWR3 As String
            Dim hBWR4 As String
            Dim hBWR5 As String
            Dim hBWR6 As String
            ' These are the same base indexes as in the vraw branch, 60 through 192 in steps of
            ' 11, so a given base reads the same record position from either table.
            hBRBS = hraw(60)
            hBRBD2 = hraw(71)
            hBRBD3 = hraw(82)
            hBRBR = hraw(93)
            hBRBT = hraw(104)
            hBWR1 = hraw(115)
            hBWR2 = hraw(126)
            hBWR3 = hraw(137)
            hBWR4 = hraw(148)
            hBWR5 = hraw(159)
            hBWR6 = hraw(170)
            hBRBL = hraw(181)
            hBRBQ = hraw(192)
            ' The colours come from positions 7 to 12 of hraw, with the same requirement that each
            ' holds a whole number from 0 to 255, and all three slots take them.
            WRstarter1.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            WRstarter1.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            WRstarter2.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            WRstarter2.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            WRstarter3.ForeColor = Color.FromArgb(hraw(10), hraw(11), hraw(12))
            WRstarter3.BackColor = Color.FromArgb(hraw(7), hraw(8), hraw(9))
            '------------Pos1---------------
            'wr putin list
            If hraw(115).Length > 1 Then
                ' Only the table differs from the vraw branch. Names and values pair the same way,
                ' so hraw(115) goes with hraw(120).
                editNAME1.Items.Add(hraw(115) & " [" & hraw(120) & "]")
                editNAME2.Items.Add(hraw(115) & " [" & hraw(120) & "]")
                editNAME3.Items.Add(hraw(115) & " [" & hraw(120) & "]")
            End If


            If hraw(126).Length > 1 Then
                editNAME1.Items.Add(hraw(126) & " [" & hraw(131) & "]")
                editNAME2.Items.Add(hraw(126) & " [" & hraw(131) & "]")
                editNAME3.Items.Add(hraw(126) & " [" & hraw(131) & "]")
            End If


            If hraw(137).Length > 1 Then
                editNAME1.Items.Add(hraw(137) & " [" & hraw(142) & "]")
                editNAME2.Items.Add(hraw(137) & " [" & hraw(142) & "]")
                editNAME3.Items.Add(hraw(137) & " [" & hraw(142) & "]")
            End If


            If hraw(148).Length > 1 Then
                editNAME1.Items.Add(hraw(148) & " [" & hraw(153) & "]")
                editNAME2.Items.Add(hraw(148) & " [" & hraw(153) & "]")
                editNAME3.Items.Add(hraw(148) & " [" & hraw(153) & "]")
            End If


            If hraw(159).Length > 1 Then
                editNAME1.Items.Add(hraw(159) & " [" & hraw(164) & "]")
                editNAME2.Items.Add(hraw(159) & " [" & hraw(164) & "]")
                editNAME3.Items.Add(hraw(159) & " [" & hraw(164) & "]")
            End If


            If hraw(170).Length > 1 Then
                editNAME1.Items.Add(hraw(170) & " [" & hraw(175) & "]")
                editNAME2.Items.Add(hraw(170) & " [" & hraw(175) & "]")
                editNAME3.Items.Add(hraw(170) & " [" & hraw(175) & "]")
            End If


            'rb
            If hraw(181).Length > 1 Then
                ' As in the other branch, records 181 and 192 are listed without " RB", so their
                ' selection strings below must leave it out too.
                editNAME1.Items.Add(hraw(181) & " [" & hraw(186) & "]")
                editNAME2.Items.Add(hraw(181) & " [" & hraw(186) & "]")
                editNAME3.Items.Add(hraw(181) & " [" & hraw(186) & "]")
            End If


            If hraw(192).Length > 1 Then
                editNAME1.Items.Add(hraw(192) & " [" & hraw(197) & "]")
                editNAME2.Items.Add(hraw(192) & " [" & hraw(197) & "]")
                editNAME3.Items.Add(hraw(192) & " [" & hraw(197) & "]")
            End If


            ' The selection strings for these five records must also carry " RB": the text "AB
            ' [7]" would not match the item "AB [7 RB]".
            If hraw(60).Length > 1 Then
                editNAME1.Items.Add(hraw(60) & " [" & hraw(65) & " RB]")
                editNAME2.Items.Add(hraw(60) & " [" & hraw(65) & " RB]")
                editNAME3.Items.Add(hraw(60) & " [" & hraw(65) & " RB]")
            End If


            If hraw(71).Length > 1 Then
                editNAME1.Items.Add(hraw(71) & " [" & hraw(76) & " RB]")
                editNAME2.Items.Add(hraw(71) & " [" & hraw(76) & " RB]")
                editNAME3.Items.Add(hraw(71) & " [" & hraw(76) & " RB]")
            End If


            If hraw(82).Length > 1 Then
                editNAME1.Items.Add(hraw(82) & " [" & hraw(87) & " RB]")
                editNAME2.Items.Add(hraw(82) & " [" & hraw(87) & " RB]")
                editNAME3.Items.Add(hraw(82) & " [" & hraw(87) & " RB]")
            End If


            If hraw(93).Length > 1 Then
                editNAME1.Items.Add(hraw(93) & " [" & hraw(98) & " RB]")
                editNAME2.Items.Add(hraw(93) & " [" & hraw(98) & " RB]")
                editNAME3.Items.Add(hraw(93) & " [" & hraw(98) & " RB]")
            End If


            If hraw(104).Length > 1 Then
                editNAME1.Items.Add(hraw(104) & " [" & hraw(109) & " RB]")
                editNAME2.Items.Add(hraw(104) & " [" & hraw(109) & " RB]")
                editNAME3.Items.Add(hraw(104) & " [" & hraw(109) & " RB]")
            End If

            ' "(none)" goes in after the players in this branch too, so it is the last item in
            ' each picker and the target of every fallback below.
            editNAME1.Items.Add("(none)")
            editNAME2.Items.Add("(none)")
            editNAME3.Items.Add("(none)")

            ' The three chains below use the same order as in the vraw branch: the empty check,
            ' then 115 to 170, then 181 and 192, and finally 60 to 104.
            If WRstarter1.Text = "" Then
                editNAME1.SelectedItem = "(none)"
            ElseIf WRstarter1.Text = hBWR1 Then
                editNAME1.SelectedItem = hraw(115) & " [" & hraw(120) & "]"
            ElseIf WRstarter1.Text = hBWR2 Then
                editNAME1.SelectedItem = hraw(126) & " [" & hraw(131) & "]"
            ElseIf WRstarter1.Text = hBWR3 Then
                editNAME1.SelectedItem = hraw(137) & " [" & hraw(142) & "]"
            ElseIf WRstarter1.Text = hBWR4 Then
                editNAME1.SelectedItem = hraw(148) & " [" & hraw(153) & "]"
            ElseIf WRstarter1.Text = hBWR5 Then
                editNAME1.SelectedItem = hraw(159) & " [" & hraw(164) & "]"
            ElseIf WRstarter1.Text = hBWR6 Then
                editNAME1.SelectedItem = hraw(170) & " [" & hraw(175) & "]"
            ElseIf WRstarter1.Text = hBRBL Then
                editNAME1.SelectedItem = hraw(181) & " [" & hraw(186) & "]"
            ElseIf WRstarter1.Text = hBRBQ Then
                editNAME1.SelectedItem = hraw(192) & " [" & hraw(197) & "]"
            ElseIf WRstarter1.Text = hBRBS Then
                editNAME1.SelectedItem = hraw(60) & " [" & hraw(65) & " RB]"
            ElseIf WRstarter1.Text = hBRBD2 Then
                editNAME1.SelectedItem = hraw(71) & " [" & hraw(76) & " RB]"
            ElseIf WRstarter1.Text = hBRBD3 Then
                editNAME1.SelectedItem = hraw(82) & " [" & hraw(87) & " RB]"
            ElseIf WRstarter1.Text = hBRBR Then
                editNAME1.SelectedItem = hraw(93) & " [" & hraw(98) & " RB]"
            ElseIf WRstarter1.Text = hBRBT Then
                editNAME1.SelectedItem = hraw(104) & " [" & hraw(109) & " RB]"
            Else
                ' Matching compares the whole slot text with the bare name. A slot showing "AB
                ' [7]" instead of "AB" therefore matches nothing and ends up here, selecting
                ' "(none)".
                If editNAME1.Items.Count > 0 Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
            '-----set pos2
            If WRstarter2.Text = "" Then
                editNAME2.SelectedItem = "(none)"
            ElseIf WRstarter2.Text = hBWR1 Then
                editNAME2.SelectedItem = hraw(115) & " [" & hraw(120) & "]"
            ElseIf WRstarter2.Text = hBWR2 Then
                editNAME2.SelectedItem = hraw(126) & " [" & hraw(131) & "]"
            ElseIf WRstarter2.Text = hBWR3 Then
                editNAME2.SelectedItem = hraw(137) & " [" & hraw(142) & "]"
            ElseIf WRstarter2.Text = hBWR4 Then
                editNAME2.SelectedItem = hraw(148) & " [" & hraw(153) & "]"
            ElseIf WRstarter2.Text = hBWR5 Then
                editNAME2.SelectedItem = hraw(159) & " [" & hraw(164) & "]"
            ElseIf WRstarter2.Text = hBWR6 Then
                editNAME2.SelectedItem = hraw(170) & " [" & hraw(175) & "]"
            ElseIf WRstarter2.Text = hBRBL Then
                editNAME2.SelectedItem = hraw(181) & " [" & hraw(186) & "]"
            ElseIf WRstarter2.Text = hBRBQ Then
                editNAME2.SelectedItem = hraw(192) & " [" & hraw(197) & "]"
            ElseIf WRstarter2.Text = hBRBS Then
                editNAME2.SelectedItem = hraw(60) & " [" & hraw(65) & " RB]"
            ElseIf WRstarter2.Text = hBRBD2 Then
                editNAME2.SelectedItem = hraw(71) & " [" & hraw(76) & " RB]"
            ElseIf WRstarter2.Text = hBRBD3 Then
                editNAME2.SelectedItem = hraw(82) & " [" & hraw(87) & " RB]"
            ElseIf WRstarter2.Text = hBRBR Then
                editNAME2.SelectedItem = hraw(93) & " [" & hraw(98) & " RB]"
            ElseIf WRstarter2.Text = hBRBT Then
                editNAME2.SelectedItem = hraw(104) & " [" & hraw(109) & " RB]"
            Else
                If editNAME2.Items.Count > 0 Then
                    editNAME2.SelectedItem = "(none)"
                End If
            End If
            '-----set pos3
            If WRstarter3.Text = "" Then
                ' An empty slot three selects "(none)" even when players are listed, so that slot
                ' is shown as unfilled rather than defaulting to a player.
                editNAME3.SelectedItem = "(none)"
            ElseIf WRstarter3.Text = hBWR1 Then
                editNAME3.SelectedItem = hraw(115) & " [" & hraw(120) & "]"
            ElseIf WRstarter3.Text = hBWR2 Then
                editNAME3.SelectedItem = hraw(126) & " [" & hraw(131) & "]"
            ElseIf WRstarter3.Text = hBWR3 Then
                editNAME3.SelectedItem = hraw(137) & " [" & hraw(142) & "]"
            ElseIf WRstarter3.Text = hBWR4 Then
                editNAME3.SelectedItem = hraw(148) & " [" & hraw(153) & "]"
            ElseIf WRstarter3.Text = hBWR5 Then
                editNAME3.SelectedItem = hraw(159) & " [" & hraw(164) & "]"
            ElseIf WRstarter3.Text = hBWR6 Then
                editNAME3.SelectedItem = hraw(170) & " [" & hraw(175) & "]"
            ElseIf WRstarter3.Text = hBRBL Then
                editNAME3.SelectedItem = hraw(181) & " [" & hraw(186) & "]"
            ElseIf WRstarter3.Text = hBRBQ Then
                editNAME3.SelectedItem = hraw(192) & " [" & hraw(197) & "]"
            ElseIf WRstarter3.Text = hBRBS Then
                editNAME3.SelectedItem = hraw(60) & " [" & hraw(65) & " RB]"
            ElseIf WRstarter3.Text = hBRBD2 Then
                editNAME3.SelectedItem = hraw(71) & " [" & hraw(76) & " RB]"
            ElseIf WRstarter3.Text = hBRBD3 Then
                editNAME3.SelectedItem = hraw(82) & " [" & hraw(87) & " RB]"
            ElseIf WRstarter3.Text = hBRBR Then
                editNAME3.SelectedItem = hraw(93) & " [" & hraw(98) & " RB]"
            ElseIf WRstarter3.Text = hBRBT Then
                editNAME3.SelectedItem = hraw(104) & " [" & hraw(109) & " RB]"
            Else
                If editNAME3.Items.Count > 0 Then
                    editNAME3.SelectedItem = "(none)"
                End If
            End If
        End If

        ' The pickers and their labels are shown only after their items and selections are in
        ' place.
        editNAME1.Visible = True
        editPOS1.Visible = True
        ' All three label and picker pairs are shown here, where the quarterback handler shows a
        ' single pair, because this handler fills three pickers.
        editNAME2.Visible = True
        editPOS2.Visible = True
        editNAME3.Visible = True
        ' Nothing in this handler writes the pickers' choices back to the slots or the tables. It
        ' only rebuilds the lists and sets their starting selections.
        editPOS3.Visible = True
    End Sub

End Class
