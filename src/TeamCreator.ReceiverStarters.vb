' Handles the receiver and kicker parts of a team-editing form. Double-clicking a starter label
' fills small dropdowns with roster names and ratings, preselects the current starters and shows
' the dropdowns. Picking in the third dropdown writes the name back to a starter label of
' whichever group editPOS1 names. editPOS1.Text is the state shared between the two kinds of
' handler, so a double-click handler must set it before any selection is routed. Each dropdown
' item is the player's name followed by " [" and ratings, and the selection handler recovers the
' name by cutting at " [".
Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Builds the three-slot receiver editor. Every slot gets the same candidate list of eight WR
    ''' and five RB roster entries, so a running back can be placed in a receiver slot.
    ''' </summary>
    Private Sub WRstarter1_DoubleClick(sender As Object, e As EventArgs) Handles WRstarter1.DoubleClick
        Cleardepth()
        ' "WR A" in editPOS1 is the value editNAME3_SelectedIndexChanged tests to send a choice to
        ' WRstarter3. It must be set before the selections below, because those selections raise
        ' that handler.
        editPOS1.Text = "WR A"
        editPOS2.Text = "WR B"
        editPOS3.Text = "WR C"
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        editNAME3.Items.Clear()
        ' The roster names are read once here and compared with the starter labels below. A
        ' starter is matched by its plain name text only, without its rating.
        Dim WR1 As String = WR1name.Text
        Dim WR2 As String = WR2name.Text
        Dim WR3 As String = WR3name.Text
        Dim WR4 As String = WR4name.Text
        Dim WR5 As String = WR5name.Text
        Dim WR6 As String = WR6name.Text
        Dim WR7 As String = WR7name.Text
        Dim WR8 As String = WR8name.Text
        Dim RB1 As String = RB1name.Text
        Dim RB2 As String = RB2name.Text
        Dim RB3 As String = RB3name.Text
        Dim RB4 As String = RB4name.Text
        Dim RB5 As String = RB5name.Text
        ' All three starter labels take the colours of the roadplayer control.
        WRstarter1.ForeColor = roadplayer.ForeColor
        WRstarter1.BackColor = roadplayer.BackColor

        WRstarter2.ForeColor = roadplayer.ForeColor
        WRstarter2.BackColor = roadplayer.BackColor

        WRstarter3.ForeColor = roadplayer.ForeColor
        WRstarter3.BackColor = roadplayer.BackColor

        ' Only names longer than one character are listed, so an empty or one-letter roster slot
        ' adds nothing. A receiver named X with rating 85 gives the item "X [85]", and that item
        ' goes into all three lists.
        If WR1name.Text.Length > 1 Then
            editNAME1.Items.Add(WR1name.Text & " [" & WR1recrating.Text & "]")
            editNAME2.Items.Add(WR1name.Text & " [" & WR1recrating.Text & "]")
            editNAME3.Items.Add(WR1name.Text & " [" & WR1recrating.Text & "]")
        End If
        If WR2name.Text.Length > 1 Then
            editNAME1.Items.Add(WR2name.Text & " [" & WR2recrating.Text & "]")
            editNAME2.Items.Add(WR2name.Text & " [" & WR2recrating.Text & "]")
            editNAME3.Items.Add(WR2name.Text & " [" & WR2recrating.Text & "]")
        End If
        If WR3name.Text.Length > 1 Then
            editNAME1.Items.Add(WR3name.Text & " [" & WR3recrating.Text & "]")
            editNAME2.Items.Add(WR3name.Text & " [" & WR3recrating.Text & "]")
            editNAME3.Items.Add(WR3name.Text & " [" & WR3recrating.Text & "]")
        End If
        If WR4name.Text.Length > 1 Then
            editNAME1.Items.Add(WR4name.Text & " [" & WR4recrating.Text & "]")
            editNAME2.Items.Add(WR4name.Text & " [" & WR4recrating.Text & "]")
            editNAME3.Items.Add(WR4name.Text & " [" & WR4recrating.Text & "]")
        End If
        If WR5name.Text.Length > 1 Then
            editNAME1.Items.Add(WR5name.Text & " [" & WR5recrating.Text & "]")
            editNAME2.Items.Add(WR5name.Text & " [" & WR5recrating.Text & "]")
            editNAME3.Items.Add(WR5name.Text & " [" & WR5recrating.Text & "]")
        End If
        If WR6name.Text.Length > 1 Then
            editNAME1.Items.Add(WR6name.Text & " [" & WR6recrating.Text & "]")
            editNAME2.Items.Add(WR6name.Text & " [" & WR6recrating.Text & "]")
            editNAME3.Items.Add(WR6name.Text & " [" & WR6recrating.Text & "]")
        End If
        If WR7name.Text.Length > 1 Then
            editNAME1.Items.Add(WR7name.Text & " [" & WR7recrating.Text & "]")
            editNAME2.Items.Add(WR7name.Text & " [" & WR7recrating.Text & "]")
            editNAME3.Items.Add(WR7name.Text & " [" & WR7recrating.Text & "]")
        End If
        If WR8name.Text.Length > 1 Then
            editNAME1.Items.Add(WR8name.Text & " [" & WR8recrating.Text & "]")
            editNAME2.Items.Add(WR8name.Text & " [" & WR8recrating.Text & "]")
            editNAME3.Items.Add(WR8name.Text & " [" & WR8recrating.Text & "]")
        End If

        ' Running backs get an extra " RB" inside the brackets, so rating 70 gives "X [70 RB]".
        ' The selection handler cuts at " [", so the suffix never reaches a starter label.
        If RB1name.Text.Length > 1 Then
            editNAME1.Items.Add(RB1name.Text & " [" & RB1recrating.Text & " RB]")
            editNAME2.Items.Add(RB1name.Text & " [" & RB1recrating.Text & " RB]")
            editNAME3.Items.Add(RB1name.Text & " [" & RB1recrating.Text & " RB]")
        End If
        If RB2name.Text.Length > 1 Then
            editNAME1.Items.Add(RB2name.Text & " [" & RB2recrating.Text & " RB]")
            editNAME2.Items.Add(RB2name.Text & " [" & RB2recrating.Text & " RB]")
            editNAME3.Items.Add(RB2name.Text & " [" & RB2recrating.Text & " RB]")
        End If
        If RB3name.Text.Length > 1 Then
            editNAME1.Items.Add(RB3name.Text & " [" & RB3recrating.Text & " RB]")
            editNAME2.Items.Add(RB3name.Text & " [" & RB3recrating.Text & " RB]")
            editNAME3.Items.Add(RB3name.Text & " [" & RB3recrating.Text & " RB]")
        End If
        If RB4name.Text.Length > 1 Then
            editNAME1.Items.Add(RB4name.Text & " [" & RB4recrating.Text & " RB]")
            editNAME2.Items.Add(RB4name.Text & " [" & RB4recrating.Text & " RB]")
            editNAME3.Items.Add(RB4name.Text & " [" & RB4recrating.Text & " RB]")
        End If
        If RB5name.Text.Length > 1 Then
            editNAME1.Items.Add(RB5name.Text & " [" & RB5recrating.Text & " RB]")
            editNAME2.Items.Add(RB5name.Text & " [" & RB5recrating.Text & " RB]")
            editNAME3.Items.Add(RB5name.Text & " [" & RB5recrating.Text & " RB]")
        End If

        ' "(none)" is added last to each list so that a slot can be left empty. The selection
        ' handler turns it into the starter text "(none)".
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")
        editNAME3.Items.Add("(none)")

        ' Checks run in order WR1 to WR8, then RB1 to RB5, and the first name equal to the starter
        ' label wins. If two roster entries share a name, the earlier one is selected. The
        ' selected string is rebuilt exactly as it was added, so a list entry can be found.
        If WRstarter1.Text = WR1 Then
            editNAME1.SelectedItem = WR1name.Text & " [" & WR1recrating.Text & "]"
        ElseIf WRstarter1.Text = WR2 Then
            editNAME1.SelectedItem = WR2name.Text & " [" & WR2recrating.Text & "]"
        ElseIf WRstarter1.Text = WR3 Then
            editNAME1.SelectedItem = WR3name.Text & " [" & WR3recrating.Text & "]"
        ElseIf WRstarter1.Text = WR4 Then
            editNAME1.SelectedItem = WR4name.Text & " [" & WR4recrating.Text & "]"
        ElseIf WRstarter1.Text = WR5 Then
            editNAME1.SelectedItem = WR5name.Text & " [" & WR5recrating.Text & "]"
        ElseIf WRstarter1.Text = WR6 Then
            editNAME1.SelectedItem = WR6name.Text & " [" & WR6recrating.Text & "]"
        ElseIf WRstarter1.Text = WR7 Then
            editNAME1.SelectedItem = WR7name.Text & " [" & WR7recrating.Text & "]"
        ElseIf WRstarter1.Text = WR8 Then
            editNAME1.SelectedItem = WR8name.Text & " [" & WR8recrating.Text & "]"
        ElseIf WRstarter1.Text = RB1 Then
            editNAME1.SelectedItem = RB1name.Text & " [" & RB1recrating.Text & " RB]"
        ElseIf WRstarter1.Text = RB2 Then
            editNAME1.SelectedItem = RB2name.Text & " [" & RB2recrating.Text & " RB]"
        ElseIf WRstarter1.Text = RB3 Then
            editNAME1.SelectedItem = RB3name.Text & " [" & RB3recrating.Text & " RB]"
        ElseIf WRstarter1.Text = RB4 Then
            editNAME1.SelectedItem = RB4name.Text & " [" & RB4recrating.Text & " RB]"
        ElseIf WRstarter1.Text = RB5 Then
            editNAME1.SelectedItem = RB5name.Text & " [" & RB5recrating.Text & " RB]"
        Else
            ' The count is always above zero at this point, because "(none)" was just added. A
            ' starter whose name matches no roster entry is therefore shown as "(none)".
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedItem = "(none)"
            End If
        End If

        ' The second slot is resolved the same way, against its own starter label.
        If WRstarter2.Text = WR1 Then
            editNAME2.SelectedItem = WR1name.Text & " [" & WR1recrating.Text & "]"
        ElseIf WRstarter2.Text = WR2 Then
            editNAME2.SelectedItem = WR2name.Text & " [" & WR2recrating.Text & "]"
        ElseIf WRstarter2.Text = WR3 Then
            editNAME2.SelectedItem = WR3name.Text & " [" & WR3recrating.Text & "]"
        ElseIf WRstarter2.Text = WR4 Then
            editNAME2.SelectedItem = WR4name.Text & " [" & WR4recrating.Text & "]"
        ElseIf WRstarter2.Text = WR5 Then
            editNAME2.SelectedItem = WR5name.Text & " [" & WR5recrating.Text & "]"
        ElseIf WRstarter2.Text = WR6 Then
            editNAME2.SelectedItem = WR6name.Text & " [" & WR6recrating.Text & "]"
        ElseIf WRstarter2.Text = WR7 Then
            editNAME2.SelectedItem = WR7name.Text & " [" & WR7recrating.Text & "]"
        ElseIf WRstarter2.Text = WR8 Then
            editNAME2.SelectedItem = WR8name.Text & " [" & WR8recrating.Text & "]"
        ElseIf WRstarter2.Text = RB1 Then
            editNAME2.SelectedItem = RB1name.Text & " [" & RB1recrating.Text & " RB]"
        ElseIf WRstarter2.Text = RB2 Then
            editNAME2.SelectedItem = RB2name.Text & " [" & RB2recrating.Text & " RB]"
        ElseIf WRstarter2.Text = RB3 Then
            editNAME2.SelectedItem = RB3name.Text & " [" & RB3recrating.Text & " RB]"
        ElseIf WRstarter2.Text = RB4 Then
            editNAME2.SelectedItem = RB4name.Text & " [" & RB4recrating.Text & " RB]"
        ElseIf WRstarter2.Text = RB5 Then
            editNAME2.SelectedItem = RB5name.Text & " [" & RB5recrating.Text & " RB]"
        Else
            If editNAME2.Items.Count > 0 Then
                editNAME2.SelectedItem = "(none)"
            End If
        End If



        ' Setting editNAME3 here raises editNAME3_SelectedIndexChanged under "WR A". That handler
        ' rewrites WRstarter3 and may set editNAME1 or editNAME2 to "(none)" if slot 3 now
        ' duplicates them. It also calls CalcRatings, so this slot is resolved last.
        If WRstarter3.Text = WR1 Then
            editNAME3.SelectedItem = WR1name.Text & " [" & WR1recrating.Text & "]"
        ElseIf WRstarter3.Text = WR2 Then
            editNAME3.SelectedItem = WR2name.Text & " [" & WR2recrating.Text & "]"
        ElseIf WRstarter3.Text = WR3 Then
            editNAME3.SelectedItem = WR3name.Text & " [" & WR3recrating.Text & "]"
        ElseIf WRstarter3.Text = WR4 Then
            editNAME3.SelectedItem = WR4name.Text & " [" & WR4recrating.Text & "]"
        ElseIf WRstarter3.Text = WR5 Then
            editNAME3.SelectedItem = WR5name.Text & " [" & WR5recrating.Text & "]"
        ElseIf WRstarter3.Text = WR6 Then
            editNAME3.SelectedItem = WR6name.Text & " [" & WR6recrating.Text & "]"
        ElseIf WRstarter3.Text = WR7 Then
            editNAME3.SelectedItem = WR7name.Text & " [" & WR7recrating.Text & "]"
        ElseIf WRstarter3.Text = WR8 Then
            editNAME3.SelectedItem = WR8name.Text & " [" & WR8recrating.Text & "]"
        ElseIf WRstarter3.Text = RB1 Then
            editNAME3.SelectedItem = RB1name.Text & " [" & RB1recrating.Text & " RB]"
        ElseIf WRstarter3.Text = RB2 Then
            editNAME3.SelectedItem = RB2name.Text & " [" & RB2recrating.Text & " RB]"
        ElseIf WRstarter3.Text = RB3 Then
            editNAME3.SelectedItem = RB3name.Text & " [" & RB3recrating.Text & " RB]"
        ElseIf WRstarter3.Text = RB4 Then
            editNAME3.SelectedItem = RB4name.Text & " [" & RB4recrating.Text & " RB]"
        ElseIf WRstarter3.Text = RB5 Then
            editNAME3.SelectedItem = RB5name.Text & " [" & RB5recrating.Text & " RB]"
        Else
            If editNAME3.Items.Count > 0 Then
                editNAME3.SelectedItem = "(none)"
            End If

        End If
        ' The editor becomes visible only after all three lists are filled and preselected.
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
        editNAME3.Visible = True
        editPOS3.Visible = True

    End Sub

    ''' <summary>
    ''' Routes the third dropdown's choice to slot 3 of the group named by editPOS1. WR has three
    ''' slots, DB, LB and DL have four, and OL has five. Any other editPOS1 value changes no label,
    ''' but CalcRatings still runs. The handler fires for selections made in code as well as by the
    ''' user.
    ''' </summary>
    Private Sub editNAME3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles editNAME3.SelectedIndexChanged
        If editPOS1.Text = "WR A" Then
            ' SelectedItem is an Object, so this comparison and the lowercase substring and
            ' indexof calls are resolved at run time.
            If editNAME3.SelectedItem = "(none)" Then
                WRstarter3.Text = "(none)"
            Else
                ' The name is the text before " [". For example, "X [85]" and "X [70 RB]" both
                ' give "X". Every item other than "(none)" must contain " [", or IndexOf returns
                ' -1 and Substring throws.
                WRstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))
                ' Keeps one player from filling two slots. If the new slot-3 name equals another
                ' slot's label, that slot's dropdown is set to "(none)" instead. These comparisons
                ' use the label text that was just written.
                If WRstarter3.Text = WRstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If WRstarter3.Text = WRstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "DB" Then
            If editNAME3.SelectedItem = "(none)" Then
                DBstarter3.Text = "(none)"
            Else
                DBstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))
                If DBstarter3.Text = DBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If DBstarter3.Text = DBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DBstarter3.Text = DBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "LB" Then
            If editNAME3.SelectedItem = "(none)" Then
                LBstarter3.Text = "(none)"
            Else
                LBstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))
                If LBstarter3.Text = LBstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If LBstarter3.Text = LBstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If LBstarter3.Text = LBstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "DL" Then
            If editNAME3.SelectedItem = "(none)" Then
                DLstarter3.Text = "(none)"
            Else
                DLstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))
                If DLstarter3.Text = DLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If DLstarter3.Text = DLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If DLstarter3.Text = DLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
            End If
        ElseIf editPOS1.Text = "OL" Then
            If editNAME3.SelectedItem = "(none)" Then
                OLstarter3.Text = "(none)"
            Else
                OLstarter3.Text = editNAME3.SelectedItem.substring(0, editNAME3.SelectedItem.indexof(" ["))

                If OLstarter3.Text = OLstarter4.Text Then
                    editNAME4.SelectedItem = "(none)"
                End If
                If OLstarter3.Text = OLstarter1.Text Then
                    editNAME1.SelectedItem = "(none)"
                End If
                If OLstarter3.Text = OLstarter2.Text Then
                    editNAME2.SelectedItem = "(none)"
                End If
                If OLstarter3.Text = OLstarter5.Text Then
                    editNAME5.SelectedItem = "(none)"
                End If
            End If
        End If

        ' Runs after every routed change, including a change to "(none)".
        CalcRatings()
    End Sub


    ''' <summary>
    ''' Builds a single-dropdown kicker editor. There is no "(none)" entry, so a listed kicker is
    ''' always offered as the selection.
    ''' </summary>
    Private Sub Kstarter1_DoubleClick(sender As Object, e As EventArgs) Handles Kstarter1.DoubleClick
        Cleardepth()
        ' "K" matches none of the branches in editNAME3_SelectedIndexChanged, so that handler
        ' leaves labels alone for kickers.
        editPOS1.Text = "K"

        editNAME1.Items.Clear()

        ' X1 to X5 hold the kicker names used for matching the current starter label below.
        Dim X1 As String = ""
        Dim X2 As String = ""
        Dim X3 As String = ""
        Dim X4 As String = ""
        Dim X5 As String = ""

        X1 = K1name.Text
        X2 = K2name.Text
        X3 = K3name.Text
        X4 = K4name.Text
        X5 = K5name.Text


        ' Only the one kicker label is recoloured from roadplayer.
        Kstarter1.ForeColor = roadplayer.ForeColor
        Kstarter1.BackColor = roadplayer.BackColor

        ' A kicker is listed only when both the name and the LG text are longer than one
        ' character. With short 80, mid 75, long 70 and LG 55, kicker X gives "X [80/75/70 55LG
        ' ]". And evaluates both sides, which is harmless here because they are plain property
        ' reads.
        If K1name.Text.Length > 1 And K1lg.Text.Length > 1 Then
            editNAME1.Items.Add(K1name.Text & " [" & K1shortrating.Text & "/" & K1midrating.Text & "/" & K1longrating.Text & " " & K1lg.Text & "LG ]")
        End If
        If K2name.Text.Length > 1 And K2lg.Text.Length > 1 Then
            editNAME1.Items.Add(K2name.Text & " [" & K2shortrating.Text & "/" & K2midrating.Text & "/" & K2longrating.Text & " " & K2lg.Text & "LG ]")
        End If
        If K3name.Text.Length > 1 And K3lg.Text.Length > 1 Then
            editNAME1.Items.Add(K3name.Text & " [" & K3shortrating.Text & "/" & K3midrating.Text & "/" & K3longrating.Text & " " & K3lg.Text & "LG ]")
        End If
        If K4name.Text.Length > 1 And K4lg.Text.Length > 1 Then
            editNAME1.Items.Add(K4name.Text & " [" & K4shortrating.Text & "/" & K4midrating.Text & "/" & K4longrating.Text & " " & K4lg.Text & "LG ]")
        End If
        If K5name.Text.Length > 1 And K5lg.Text.Length > 1 Then
            editNAME1.Items.Add(K5name.Text & " [" & K5shortrating.Text & "/" & K5midrating.Text & "/" & K5longrating.Text & " " & K5lg.Text & "LG ]")
        End If

        ' Each match also requires the LG length test used when adding. That way the rebuilt
        ' string is one that was actually put into the list. The first matching kicker in order 1
        ' to 5 wins.
        If Kstarter1.Text = X1 And K1lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K1name.Text & " [" & K1shortrating.Text & "/" & K1midrating.Text & "/" & K1longrating.Text & " " & K1lg.Text & "LG ]"
        ElseIf Kstarter1.Text = X2 And K2lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K2name.Text & " [" & K2shortrating.Text & "/" & K2midrating.Text & "/" & K2longrating.Text & " " & K2lg.Text & "LG ]"
        ElseIf Kstarter1.Text = X3 And K3lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K3name.Text & " [" & K3shortrating.Text & "/" & K3midrating.Text & "/" & K3longrating.Text & " " & K3lg.Text & "LG ]"
        ElseIf Kstarter1.Text = X4 And K4lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K4name.Text & " [" & K4shortrating.Text & "/" & K4midrating.Text & "/" & K4longrating.Text & " " & K4lg.Text & "LG ]"
        ElseIf Kstarter1.Text = X5 And K5lg.Text.Length > 1 Then
            editNAME1.SelectedItem = K5name.Text & " [" & K5shortrating.Text & "/" & K5midrating.Text & "/" & K5longrating.Text & " " & K5lg.Text & "LG ]"
        Else
            ' If the starter matches no listed kicker, the first kicker in the list is selected.
            ' If no kicker qualified, nothing is selected.
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedIndex = 0
            End If

        End If

        ' Only the first name and position controls are shown for the kicker editor.
        editNAME1.Visible = True
        editPOS1.Visible = True

    End Sub


End Class
