' Opens an inline editor for the three wide-receiver starter slots when the first starter label is
' double-clicked. The handler first calls Cleardepth. It then sets three position captions and
' fills three name lists with every wide receiver and running back whose name is longer than one
' character, each shown with its rating in brackets, and ends each list with a "(none)" choice.
' Next it preselects, in each list, the player whose name equals the text of the matching starter
' label, falling back to "(none)". Last, it makes the lists and captions visible. Roster name and
' rating controls are only read; the starter labels' colours, the captions and the three lists are
' what change.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only this label's ForeColor and BackColor are used here, as the colours copied onto the
    ''' three receiver starter labels when the editor opens.
    ''' </summary>
    Friend WithEvents roadplayer As System.Windows.Forms.Label

    ''' <summary>
    ''' Each of the three lists receives the same entries in the same order, so all three slots
    ''' offer identical choices. The preselection code must build strings that match those entries
    ''' exactly.
    ''' </summary>
    Private Sub WRstarter1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles WRstarter1.DoubleClick
        ' Called before anything else, so whatever it resets is cleared before this handler sets
        ' captions and refills the lists.
        Call Cleardepth()
        editPOS1.Text = "WR A"
        editPOS2.Text = "WR B"
        editPOS3.Text = "WR C"
        ' The lists are emptied before filling; without this, each further double-click would
        ' append a second copy of every player and "(none)".
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        ' Snapshots of the thirteen roster names, taken before any list work. Each starter label's
        ' text is compared against them in a fixed order: WR1 to WR8, then RB1 to RB5.
        Dim undo1, undo2, undo3, undo4, undo5, undo6, undo7, undo8, undobk1, undobk2, undobk3, undobk4, undobk5 As String
        undo1 = WR1name.Text
        undo2 = WR2name.Text
        undo3 = WR3name.Text
        undo4 = WR4name.Text
        undo5 = WR5name.Text
        undo6 = WR6name.Text
        undo7 = WR7name.Text
        undo8 = WR8name.Text
        undobk1 = RB1name.Text
        undobk2 = RB2name.Text
        undobk3 = RB3name.Text
        undobk4 = RB4name.Text
        undobk5 = RB5name.Text
        ' Gives all three starter labels the same foreground and background colours as roadplayer.
        WRstarter1.ForeColor = roadplayer.ForeColor
        WRstarter1.BackColor = roadplayer.BackColor
        WRstarter2.ForeColor = roadplayer.ForeColor
        WRstarter2.BackColor = roadplayer.BackColor
        WRstarter3.ForeColor = roadplayer.ForeColor
        WRstarter3.BackColor = roadplayer.BackColor
        ' The length test skips blank and one-character names, so empty roster rows never appear
        ' as choices. Example: WR1name "Smith" with rating "85" selected in WR1recrat adds "Smith
        ' [85]" to all three lists.
        If WR1name.Text.Length > 1 Then
            editNAME1.Items.Add(WR1name.Text & " [" & WR1recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR1name.Text & " [" & WR1recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR1name.Text & " [" & WR1recrat.SelectedItem & "]")
        End If
        If WR2name.Text.Length > 1 Then
            editNAME1.Items.Add(WR2name.Text & " [" & WR2recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR2name.Text & " [" & WR2recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR2name.Text & " [" & WR2recrat.SelectedItem & "]")
        End If
        If WR3name.Text.Length > 1 Then
            editNAME1.Items.Add(WR3name.Text & " [" & WR3recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR3name.Text & " [" & WR3recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR3name.Text & " [" & WR3recrat.SelectedItem & "]")
        End If
        If WR4name.Text.Length > 1 Then
            editNAME1.Items.Add(WR4name.Text & " [" & WR4recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR4name.Text & " [" & WR4recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR4name.Text & " [" & WR4recrat.SelectedItem & "]")
        End If
        If WR5name.Text.Length > 1 Then
            editNAME1.Items.Add(WR5name.Text & " [" & WR5recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR5name.Text & " [" & WR5recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR5name.Text & " [" & WR5recrat.SelectedItem & "]")
        End If
        If WR6name.Text.Length > 1 Then
            editNAME1.Items.Add(WR6name.Text & " [" & WR6recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR6name.Text & " [" & WR6recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR6name.Text & " [" & WR6recrat.SelectedItem & "]")
        End If
        If WR7name.Text.Length > 1 Then
            editNAME1.Items.Add(WR7name.Text & " [" & WR7recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR7name.Text & " [" & WR7recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR7name.Text & " [" & WR7recrat.SelectedItem & "]")
        End If
        If WR8name.Text.Length > 1 Then
            editNAME1.Items.Add(WR8name.Text & " [" & WR8recrat.SelectedItem & "]")
            editNAME2.Items.Add(WR8name.Text & " [" & WR8recrat.SelectedItem & "]")
            editNAME3.Items.Add(WR8name.Text & " [" & WR8recrat.SelectedItem & "]")
        End If
        ' Running backs are offered as receivers too, marked by " RB" inside the brackets. For
        ' example, RB1name "Jones" with rating "70" becomes "Jones [70 RB]", so a back and a
        ' receiver with the same name and rating still produce different entries.
        If RB1name.Text.Length > 1 Then
            editNAME1.Items.Add(RB1name.Text & " [" & RB1recrat.SelectedItem & " RB]")
            editNAME2.Items.Add(RB1name.Text & " [" & RB1recrat.SelectedItem & " RB]")
            editNAME3.Items.Add(RB1name.Text & " [" & RB1recrat.SelectedItem & " RB]")
        End If
        If RB2name.Text.Length > 1 Then
            editNAME1.Items.Add(RB2name.Text & " [" & RB2recrat.SelectedItem & " RB]")
            editNAME2.Items.Add(RB2name.Text & " [" & RB2recrat.SelectedItem & " RB]")
            editNAME3.Items.Add(RB2name.Text & " [" & RB2recrat.SelectedItem & " RB]")
        End If
        If RB3name.Text.Length > 1 Then
            editNAME1.Items.Add(RB3name.Text & " [" & RB3recrat.SelectedItem & " RB]")
            editNAME2.Items.Add(RB3name.Text & " [" & RB3recrat.SelectedItem & " RB]")
            editNAME3.Items.Add(RB3name.Text & " [" & RB3recrat.SelectedItem & " RB]")
        End If
        If RB4name.Text.Length > 1 Then
            editNAME1.Items.Add(RB4name.Text & " [" & RB4recrat.SelectedItem & " RB]")
            editNAME2.Items.Add(RB4name.Text & " [" & RB4recrat.SelectedItem & " RB]")
            editNAME3.Items.Add(RB4name.Text & " [" & RB4recrat.SelectedItem & " RB]")
        End If
        If RB5name.Text.Length > 1 Then
            editNAME1.Items.Add(RB5name.Text & " [" & RB5recrat.SelectedItem & " RB]")
            editNAME2.Items.Add(RB5name.Text & " [" & RB5recrat.SelectedItem & " RB]")
            editNAME3.Items.Add(RB5name.Text & " [" & RB5recrat.SelectedItem & " RB]")
        End If
        ' "(none)" goes in last, after all players, and is the selection used whenever no roster
        ' name matches a starter label.
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")
        editNAME3.Items.Add("(none)")
        ' The first match in the chain wins. If two roster rows share the starter's name, the
        ' earlier one is selected, and any WR row beats any RB row. The string assembled here must
        ' equal the entry added above character for character, rating included, or the list will
        ' not find it.
        If WRstarter1.Text = undo1 Then
            editNAME1.SelectedItem = WR1name.Text & " [" & WR1recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undo2 Then
            editNAME1.SelectedItem = WR2name.Text & " [" & WR2recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undo3 Then
            editNAME1.SelectedItem = WR3name.Text & " [" & WR3recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undo4 Then
            editNAME1.SelectedItem = WR4name.Text & " [" & WR4recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undo5 Then
            editNAME1.SelectedItem = WR5name.Text & " [" & WR5recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undo6 Then
            editNAME1.SelectedItem = WR6name.Text & " [" & WR6recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undo7 Then
            editNAME1.SelectedItem = WR7name.Text & " [" & WR7recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undo8 Then
            editNAME1.SelectedItem = WR8name.Text & " [" & WR8recrat.SelectedItem & "]"
        ElseIf WRstarter1.Text = undobk1 Then
            editNAME1.SelectedItem = RB1name.Text & " [" & RB1recrat.SelectedItem & " RB]"
        ElseIf WRstarter1.Text = undobk2 Then
            editNAME1.SelectedItem = RB2name.Text & " [" & RB2recrat.SelectedItem & " RB]"
        ElseIf WRstarter1.Text = undobk3 Then
            editNAME1.SelectedItem = RB3name.Text & " [" & RB3recrat.SelectedItem & " RB]"
        ElseIf WRstarter1.Text = undobk4 Then
            editNAME1.SelectedItem = RB4name.Text & " [" & RB4recrat.SelectedItem & " RB]"
        ElseIf WRstarter1.Text = undobk5 Then
            editNAME1.SelectedItem = RB5name.Text & " [" & RB5recrat.SelectedItem & " RB]"
        Else
            ' Reached when the first starter label's text equals none of the thirteen roster
            ' names, so the first slot shows "(none)".
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedItem = "(none)"
            End If
        End If
        ' The same lookup for the second starter label, writing into the second list; it runs
        ' independently, so two slots may preselect the same player.
        If WRstarter2.Text = undo1 Then
            editNAME2.SelectedItem = WR1name.Text & " [" & WR1recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undo2 Then
            editNAME2.SelectedItem = WR2name.Text & " [" & WR2recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undo3 Then
            editNAME2.SelectedItem = WR3name.Text & " [" & WR3recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undo4 Then
            editNAME2.SelectedItem = WR4name.Text & " [" & WR4recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undo5 Then
            editNAME2.SelectedItem = WR5name.Text & " [" & WR5recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undo6 Then
            editNAME2.SelectedItem = WR6name.Text & " [" & WR6recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undo7 Then
            editNAME2.SelectedItem = WR7name.Text & " [" & WR7recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undo8 Then
            editNAME2.SelectedItem = WR8name.Text & " [" & WR8recrat.SelectedItem & "]"
        ElseIf WRstarter2.Text = undobk1 Then
            editNAME2.SelectedItem = RB1name.Text & " [" & RB1recrat.SelectedItem & " RB]"
        ElseIf WRstarter2.Text = undobk2 Then
            editNAME2.SelectedItem = RB2name.Text & " [" & RB2recrat.SelectedItem & " RB]"
        ElseIf WRstarter2.Text = undobk3 Then
            editNAME2.SelectedItem = RB3name.Text & " [" & RB3recrat.SelectedItem & " RB]"
        ElseIf WRstarter2.Text = undobk4 Then
            editNAME2.SelectedItem = RB4name.Text & " [" & RB4recrat.SelectedItem & " RB]"
        ElseIf WRstarter2.Text = undobk5 Then
            editNAME2.SelectedItem = RB5name.Text & " [" & RB5recrat.SelectedItem & " RB]"
        Else
            ' No roster name matches the second starter label, so the second slot falls back to
            ' "(none)".
            If editNAME2.Items.Count > 0 Then
                editNAME2.SelectedItem = "(none)"
            End If
        End If
        ' The same lookup for the third starter label and third list, with the same WR-before-RB
        ' order of precedence.
        If WRstarter3.Text = undo1 Then
            editNAME3.SelectedItem = WR1name.Text & " [" & WR1recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undo2 Then
            editNAME3.SelectedItem = WR2name.Text & " [" & WR2recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undo3 Then
            editNAME3.SelectedItem = WR3name.Text & " [" & WR3recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undo4 Then
            editNAME3.SelectedItem = WR4name.Text & " [" & WR4recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undo5 Then
            editNAME3.SelectedItem = WR5name.Text & " [" & WR5recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undo6 Then
            editNAME3.SelectedItem = WR6name.Text & " [" & WR6recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undo7 Then
            editNAME3.SelectedItem = WR7name.Text & " [" & WR7recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undo8 Then
            editNAME3.SelectedItem = WR8name.Text & " [" & WR8recrat.SelectedItem & "]"
        ElseIf WRstarter3.Text = undobk1 Then
            editNAME3.SelectedItem = RB1name.Text & " [" & RB1recrat.SelectedItem & " RB]"
        ElseIf WRstarter3.Text = undobk2 Then
            editNAME3.SelectedItem = RB2name.Text & " [" & RB2recrat.SelectedItem & " RB]"
        ElseIf WRstarter3.Text = undobk3 Then
            editNAME3.SelectedItem = RB3name.Text & " [" & RB3recrat.SelectedItem & " RB]"
        ElseIf WRstarter3.Text = undobk4 Then
            editNAME3.SelectedItem = RB4name.Text & " [" & RB4recrat.SelectedItem & " RB]"
        ElseIf WRstarter3.Text = undobk5 Then
            editNAME3.SelectedItem = RB5name.Text & " [" & RB5recrat.SelectedItem & " RB]"
        Else
            ' No roster name matches the third starter label, so the third slot falls back to
            ' "(none)".
            If editNAME3.Items.Count > 0 Then
                editNAME3.SelectedItem = "(none)"
            End If
        End If
        ' This catches a match whose entry was never added to the list. For example, suppose a
        ' starter label's text equals a blank or one-character roster name that the length filter
        ' skipped. The string built for it is then absent from the list, and without these lines
        ' that slot would show no selection.
        If editNAME1.SelectedIndex < 0 Then editNAME1.SelectedItem = "(none)"
        If editNAME2.SelectedIndex < 0 Then editNAME2.SelectedItem = "(none)"
        If editNAME3.SelectedIndex < 0 Then editNAME3.SelectedItem = "(none)"
        ' The lists and captions are made visible only at the end, once all three hold their
        ' entries and a selection.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
        editNAME3.Visible = True
        editPOS3.Visible = True
    End Sub

End Class
