' Double-clicking the first punt-returner starter label opens a two-slot editor for both
' punt-return starters. It calls Cleardepth and labels the two position boxes "PR A" and "PR B".
' It then refills both name dropdowns with every named kick returner, defensive back, wide
' receiver and running back, each tagged with its punt-return rating. Next it preselects, in each
' dropdown, the entry whose name equals the text now shown on PRstarter1 or PRstarter2, falling
' back to "(none)". Only after that are the four editor controls made visible.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    Private Sub PRstarter1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PRstarter1.DoubleClick

        ' Cleardepth runs before anything else here, so whatever it changes on the form happens
        ' before this handler fills and shows the editor.
        Me.Cleardepth()

        editPOS1.Text = "PR A"
        editPOS2.Text = "PR B"
        ' Both lists are emptied first; without this, every double-click would append another full
        ' copy of the roster to each dropdown.
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        ' Slot names are copied into locals only so the starter labels can be compared against
        ' them further down; the handler itself writes none of these name boxes, so each local
        ' still equals its box's text at comparison time.
        Dim RB1 As String = RB1name.Text
        Dim RB2 As String = RB2name.Text
        Dim RB3 As String = RB3name.Text
        Dim RB4 As String = RB4name.Text
        Dim RB5 As String = RB5name.Text
        Dim WR1 As String = WR1name.Text
        Dim WR2 As String = WR2name.Text
        Dim WR3 As String = WR3name.Text
        Dim WR4 As String = WR4name.Text
        Dim WR5 As String = WR5name.Text
        Dim WR6 As String = WR6name.Text
        Dim WR7 As String = WR7name.Text
        Dim WR8 As String = WR8name.Text
        Dim DB1 As String = DB1name.Text
        Dim DB2 As String = DB2name.Text
        Dim DB3 As String = DB3name.Text
        Dim DB4 As String = DB4name.Text
        Dim DB5 As String = DB5name.Text
        Dim DB6 As String = DB6name.Text
        Dim KR1 As String = KR1name.Text
        Dim KR2 As String = KR2name.Text
        Dim KR3 As String = KR3name.Text
        Dim KR4 As String = KR4name.Text
        ' Both starter labels take roadplayer's current colours, whichever of the two labels was
        ' double-clicked.
        PRstarter1.ForeColor = roadplayer.ForeColor
        PRstarter1.BackColor = roadplayer.BackColor
        PRstarter2.ForeColor = roadplayer.ForeColor
        PRstarter2.BackColor = roadplayer.BackColor
        ' A slot is listed only if its name is longer than one character, so an empty name or a
        ' single character such as "X" is left out. Items are added in kick returner, DB, WR, RB
        ' order, and that is the order the dropdown shows.
        If KR1name.Text.Length > 1 Then
            ' Kick returner items have no position tag inside the brackets. For example, a rating
            ' of 72 gives "Name [72]", while the other groups append their position, as in "Name
            ' [72 DB]".
            editNAME1.Items.Add(KR1name.Text + " [" + KR1PRrating.Text + "]")
            editNAME2.Items.Add(KR1name.Text + " [" + KR1PRrating.Text + "]")
        End If
        If KR2name.Text.Length > 1 Then
            editNAME1.Items.Add(KR2name.Text + " [" + KR2PRrating.Text + "]")
            editNAME2.Items.Add(KR2name.Text + " [" + KR2PRrating.Text + "]")
        End If
        If KR3name.Text.Length > 1 Then
            editNAME1.Items.Add(KR3name.Text + " [" + KR3PRrating.Text + "]")
            editNAME2.Items.Add(KR3name.Text + " [" + KR3PRrating.Text + "]")
        End If
        If KR4name.Text.Length > 1 Then
            editNAME1.Items.Add(KR4name.Text + " [" + KR4PRrating.Text + "]")
            editNAME2.Items.Add(KR4name.Text + " [" + KR4PRrating.Text + "]")
        End If
        If DB1name.Text.Length > 1 Then
            ' Defensive back items carry " DB" after the rating. The same string is rebuilt
            ' character for character in the selection branches below, and changing one format
            ' without the other makes preselection miss.
            editNAME1.Items.Add(DB1name.Text + " [" + DB1PRrating.Text + " DB]")
            editNAME2.Items.Add(DB1name.Text + " [" + DB1PRrating.Text + " DB]")
        End If
        If DB2name.Text.Length > 1 Then
            editNAME1.Items.Add(DB2name.Text + " [" + DB2PRrating.Text + " DB]")
            editNAME2.Items.Add(DB2name.Text + " [" + DB2PRrating.Text + " DB]")
        End If
        If DB3name.Text.Length > 1 Then
            editNAME1.Items.Add(DB3name.Text + " [" + DB3PRrating.Text + " DB]")
            editNAME2.Items.Add(DB3name.Text + " [" + DB3PRrating.Text + " DB]")
        End If
        If DB4name.Text.Length > 1 Then
            editNAME1.Items.Add(DB4name.Text + " [" + DB4PRrating.Text + " DB]")
            editNAME2.Items.Add(DB4name.Text + " [" + DB4PRrating.Text + " DB]")
        End If
        If DB5name.Text.Length > 1 Then
            editNAME1.Items.Add(DB5name.Text + " [" + DB5PRrating.Text + " DB]")
            editNAME2.Items.Add(DB5name.Text + " [" + DB5PRrating.Text + " DB]")
        End If
        If DB6name.Text.Length > 1 Then
            editNAME1.Items.Add(DB6name.Text + " [" + DB6PRrating.Text + " DB]")
            editNAME2.Items.Add(DB6name.Text + " [" + DB6PRrating.Text + " DB]")
        End If
        ' Wide receiver slots run from 1 through 8 and use the " WR" tag; each adds the same
        ' string to both dropdowns, so the two lists always hold identical items in identical
        ' order.
        If WR1name.Text.Length > 1 Then
            editNAME1.Items.Add(WR1name.Text + " [" + WR1PRrating.Text + " WR]")
            editNAME2.Items.Add(WR1name.Text + " [" + WR1PRrating.Text + " WR]")
        End If
        If WR2name.Text.Length > 1 Then
            editNAME1.Items.Add(WR2name.Text + " [" + WR2PRrating.Text + " WR]")
            editNAME2.Items.Add(WR2name.Text + " [" + WR2PRrating.Text + " WR]")
        End If
        If WR3name.Text.Length > 1 Then
            editNAME1.Items.Add(WR3name.Text + " [" + WR3PRrating.Text + " WR]")
            editNAME2.Items.Add(WR3name.Text + " [" + WR3PRrating.Text + " WR]")
        End If
        If WR4name.Text.Length > 1 Then
            editNAME1.Items.Add(WR4name.Text + " [" + WR4PRrating.Text + " WR]")
            editNAME2.Items.Add(WR4name.Text + " [" + WR4PRrating.Text + " WR]")
        End If
        If WR5name.Text.Length > 1 Then
            editNAME1.Items.Add(WR5name.Text + " [" + WR5PRrating.Text + " WR]")
            editNAME2.Items.Add(WR5name.Text + " [" + WR5PRrating.Text + " WR]")
        End If
        If WR6name.Text.Length > 1 Then
            editNAME1.Items.Add(WR6name.Text + " [" + WR6PRrating.Text + " WR]")
            editNAME2.Items.Add(WR6name.Text + " [" + WR6PRrating.Text + " WR]")
        End If
        If WR7name.Text.Length > 1 Then
            editNAME1.Items.Add(WR7name.Text + " [" + WR7PRrating.Text + " WR]")
            editNAME2.Items.Add(WR7name.Text + " [" + WR7PRrating.Text + " WR]")
        End If
        If WR8name.Text.Length > 1 Then
            editNAME1.Items.Add(WR8name.Text + " [" + WR8PRrating.Text + " WR]")
            editNAME2.Items.Add(WR8name.Text + " [" + WR8PRrating.Text + " WR]")
        End If
        ' Running back slots run from 1 through 5 and use the " RB" tag, completing the list
        ' before "(none)" is appended.
        If RB1name.Text.Length > 1 Then
            editNAME1.Items.Add(RB1name.Text + " [" + RB1PRrating.Text + " RB]")
            editNAME2.Items.Add(RB1name.Text + " [" + RB1PRrating.Text + " RB]")
        End If
        If RB2name.Text.Length > 1 Then
            editNAME1.Items.Add(RB2name.Text + " [" + RB2PRrating.Text + " RB]")
            editNAME2.Items.Add(RB2name.Text + " [" + RB2PRrating.Text + " RB]")
        End If
        If RB3name.Text.Length > 1 Then
            editNAME1.Items.Add(RB3name.Text + " [" + RB3PRrating.Text + " RB]")
            editNAME2.Items.Add(RB3name.Text + " [" + RB3PRrating.Text + " RB]")
        End If
        If RB4name.Text.Length > 1 Then
            editNAME1.Items.Add(RB4name.Text + " [" + RB4PRrating.Text + " RB]")
            editNAME2.Items.Add(RB4name.Text + " [" + RB4PRrating.Text + " RB]")
        End If
        If RB5name.Text.Length > 1 Then
            editNAME1.Items.Add(RB5name.Text + " [" + RB5PRrating.Text + " RB]")
            editNAME2.Items.Add(RB5name.Text + " [" + RB5PRrating.Text + " RB]")
        End If
        ' "(none)" is appended last to both lists after every player, so each dropdown holds at
        ' least this one item, and the Count checks in the fallback branches always pass.
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")
        ' The label text is compared with each slot name in RB, WR, DB, KR order, which differs
        ' from the order items were added. The first equal name wins, so if two slots hold the
        ' same name, the earlier one in this chain is selected.
        If PRstarter1.Text = RB1 Then
            ' SelectedItem finds the entry by comparing strings, so this expression must produce
            ' exactly the text added for RB1 above, including the space and the " RB]" suffix.
            editNAME1.SelectedItem = RB1name.Text + " [" + RB1PRrating.Text + " RB]"
        ElseIf PRstarter1.Text = RB2 Then
            editNAME1.SelectedItem = RB2name.Text + " [" + RB2PRrating.Text + " RB]"
        ElseIf PRstarter1.Text = RB3 Then
            editNAME1.SelectedItem = RB3name.Text + " [" + RB3PRrating.Text + " RB]"
        ElseIf PRstarter1.Text = RB4 Then
            editNAME1.SelectedItem = RB4name.Text + " [" + RB4PRrating.Text + " RB]"
        ElseIf PRstarter1.Text = RB5 Then
            editNAME1.SelectedItem = RB5name.Text + " [" + RB5PRrating.Text + " RB]"
        ElseIf PRstarter1.Text = WR1 Then
            ' Wide receiver branches rebuild the " WR" form added earlier; a rating box edited
            ' since the list was filled would change the string, but both happen inside this one
            ' handler from the same boxes.
            editNAME1.SelectedItem = WR1name.Text + " [" + WR1PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = WR2 Then
            editNAME1.SelectedItem = WR2name.Text + " [" + WR2PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = WR3 Then
            editNAME1.SelectedItem = WR3name.Text + " [" + WR3PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = WR4 Then
            editNAME1.SelectedItem = WR4name.Text + " [" + WR4PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = WR5 Then
            editNAME1.SelectedItem = WR5name.Text + " [" + WR5PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = WR6 Then
            editNAME1.SelectedItem = WR6name.Text + " [" + WR6PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = WR7 Then
            editNAME1.SelectedItem = WR7name.Text + " [" + WR7PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = WR8 Then
            editNAME1.SelectedItem = WR8name.Text + " [" + WR8PRrating.Text + " WR]"
        ElseIf PRstarter1.Text = DB1 Then
            ' Defensive back matches rebuild the " DB" form to agree with the items added for
            ' slots 1 through 6.
            editNAME1.SelectedItem = DB1name.Text + " [" + DB1PRrating.Text + " DB]"
        ElseIf PRstarter1.Text = DB2 Then
            editNAME1.SelectedItem = DB2name.Text + " [" + DB2PRrating.Text + " DB]"
        ElseIf PRstarter1.Text = DB3 Then
            editNAME1.SelectedItem = DB3name.Text + " [" + DB3PRrating.Text + " DB]"
        ElseIf PRstarter1.Text = DB4 Then
            editNAME1.SelectedItem = DB4name.Text + " [" + DB4PRrating.Text + " DB]"
        ElseIf PRstarter1.Text = DB5 Then
            editNAME1.SelectedItem = DB5name.Text + " [" + DB5PRrating.Text + " DB]"
        ElseIf PRstarter1.Text = DB6 Then
            editNAME1.SelectedItem = DB6name.Text + " [" + DB6PRrating.Text + " DB]"
        ElseIf PRstarter1.Text = KR1 Then
            editNAME1.SelectedItem = KR1name.Text + " [" + KR1PRrating.Text + "]"
        ElseIf PRstarter1.Text = KR2 Then
            editNAME1.SelectedItem = KR2name.Text + " [" + KR2PRrating.Text + "]"
        ElseIf PRstarter1.Text = KR3 Then
            editNAME1.SelectedItem = KR3name.Text + " [" + KR3PRrating.Text + "]"
        ElseIf PRstarter1.Text = KR4 Then
            editNAME1.SelectedItem = KR4name.Text + " [" + KR4PRrating.Text + "]"
        Else
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedItem = "(none)"
            End If
        End If

        ' The second starter is resolved on its own with the same chain and order. Nothing stops
        ' both dropdowns from preselecting the same player.
        If PRstarter2.Text = RB1 Then
            editNAME2.SelectedItem = RB1name.Text + " [" + RB1PRrating.Text + " RB]"
        ElseIf PRstarter2.Text = RB2 Then
            editNAME2.SelectedItem = RB2name.Text + " [" + RB2PRrating.Text + " RB]"
        ElseIf PRstarter2.Text = RB3 Then
            editNAME2.SelectedItem = RB3name.Text + " [" + RB3PRrating.Text + " RB]"
        ElseIf PRstarter2.Text = RB4 Then
            editNAME2.SelectedItem = RB4name.Text + " [" + RB4PRrating.Text + " RB]"
        ElseIf PRstarter2.Text = RB5 Then
            editNAME2.SelectedItem = RB5name.Text + " [" + RB5PRrating.Text + " RB]"
        ElseIf PRstarter2.Text = WR1 Then
            ' As with the first starter, this string must match the WR1 item text exactly, or the
            ' dropdown keeps whatever selection it had before.
            editNAME2.SelectedItem = WR1name.Text + " [" + WR1PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = WR2 Then
            editNAME2.SelectedItem = WR2name.Text + " [" + WR2PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = WR3 Then
            editNAME2.SelectedItem = WR3name.Text + " [" + WR3PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = WR4 Then
            editNAME2.SelectedItem = WR4name.Text + " [" + WR4PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = WR5 Then
            editNAME2.SelectedItem = WR5name.Text + " [" + WR5PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = WR6 Then
            editNAME2.SelectedItem = WR6name.Text + " [" + WR6PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = WR7 Then
            editNAME2.SelectedItem = WR7name.Text + " [" + WR7PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = WR8 Then
            editNAME2.SelectedItem = WR8name.Text + " [" + WR8PRrating.Text + " WR]"
        ElseIf PRstarter2.Text = DB1 Then
            editNAME2.SelectedItem = DB1name.Text + " [" + DB1PRrating.Text + " DB]"
        ElseIf PRstarter2.Text = DB2 Then
            editNAME2.SelectedItem = DB2name.Text + " [" + DB2PRrating.Text + " DB]"
        ElseIf PRstarter2.Text = DB3 Then
            editNAME2.SelectedItem = DB3name.Text + " [" + DB3PRrating.Text + " DB]"
        ElseIf PRstarter2.Text = DB4 Then
            editNAME2.SelectedItem = DB4name.Text + " [" + DB4PRrating.Text + " DB]"
        ElseIf PRstarter2.Text = DB5 Then
            editNAME2.SelectedItem = DB5name.Text + " [" + DB5PRrating.Text + " DB]"
        ElseIf PRstarter2.Text = DB6 Then
            editNAME2.SelectedItem = DB6name.Text + " [" + DB6PRrating.Text + " DB]"
        ElseIf PRstarter2.Text = KR1 Then
            editNAME2.SelectedItem = KR1name.Text + " [" + KR1PRrating.Text + "]"
        ElseIf PRstarter2.Text = KR2 Then
            editNAME2.SelectedItem = KR2name.Text + " [" + KR2PRrating.Text + "]"
        ElseIf PRstarter2.Text = KR3 Then
            editNAME2.SelectedItem = KR3name.Text + " [" + KR3PRrating.Text + "]"
        ElseIf PRstarter2.Text = KR4 Then
            editNAME2.SelectedItem = KR4name.Text + " [" + KR4PRrating.Text + "]"
        Else
            If editNAME2.Items.Count > 0 Then
                editNAME2.SelectedItem = "(none)"
            End If
        End If

        ' The editor is shown only after both lists are filled and preselected, so it never
        ' appears with the previous roster or an unset selection.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
    End Sub

End Class
