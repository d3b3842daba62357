' Lets the user edit the offensive-line and kick-returner depth-chart slots on the team form,
' using labels that show the current starters and combo boxes that offer candidates.
' Double-clicking any kick-returner label runs one routine. That routine puts both KR slots into
' edit mode: it relabels the position boxes, fills two combo boxes with every rostered KR, DB, WR
' and RB, preselects each slot's current starter and shows the controls. Double-clicking an OL
' label goes to a shared OL handler. When the fifth name box changes while the form is in OL mode,
' the new pick is written to the fifth OL label and removed from any other OL slot that held it.
' The handlers share no fields of their own. They talk only through the form's labels and combo
' boxes, and the text of editPOS1 tells them which mode the edit boxes are in. Ratings are
' recalculated after each fifth-slot change.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passing Nothing for sender and e means the shared OL handler cannot tell which label was
    ''' clicked, so labels 2 to 5 behave exactly like label 1.
    ''' </summary>
    Private Sub OLstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OLstarter2.DoubleClick
        'DO DOUBLE CLICK
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Same forwarding as the other OL labels; any change in behaviour belongs in
    ''' OLstarter1_DoubleClick.
    ''' </summary>
    Private Sub OLstarter3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OLstarter3.DoubleClick
        'DO DOUBLE CLICK
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Same forwarding as the other OL labels, with no per-slot logic here.
    ''' </summary>
    Private Sub OLstarter4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OLstarter4.DoubleClick
        'DO DOUBLE CLICK
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Same forwarding as the other OL labels; the fifth slot is edited through editNAME5 once the
    ''' shared editor is open.
    ''' </summary>
    Private Sub OLstarter5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OLstarter5.DoubleClick
        'DO DOUBLE CLICK
        OLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The same combo boxes serve every position group, so the OL update only happens when editPOS1
    ''' reads "OL". In KR mode this handler only triggers the ratings recalculation at the end.
    ''' </summary>
    Private Sub editNAME5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editNAME5.SelectedIndexChanged

        ' Checks the mode set by whichever double-click handler last opened the editor;
        ' KRstarter1_DoubleClick sets it to "KR A", which skips this block.
        If Me.editPOS1.Text = "OL" Then
            ' Picking "(none)" empties the fifth OL slot and skips the duplicate check, so several
            ' slots can be "(none)" at once.
            If Me.editNAME5.SelectedItem = "(none)" Then
                Me.OLstarter5.Text = "(none)"
            Else
                ' Items look like "Name [rating]" or "Name [rating POS]", and the label keeps only
                ' the text before " [". For example, "Smith [72]" gives IndexOf 5 and Substring(0,
                ' 5) gives "Smith". Every item other than "(none)" must contain " [" for this to
                ' work.
                Me.OLstarter5.Text = Me.editNAME5.SelectedItem.substring(0, Me.editNAME5.SelectedItem.indexof(" ["))

                ' Keeps a player in only one OL slot: the newest pick stays, and any other slot
                ' showing the same name has its combo set to "(none)". Assigning SelectedItem
                ' raises that combo's SelectedIndexChanged if the selection changes.
                If Me.OLstarter5.Text = Me.OLstarter3.Text Then
                    Me.editNAME3.SelectedItem = "(none)"
                End If

                ' Checks slot 1 after slot 3. The order does not matter, because each check only
                ' clears a match and never changes OLstarter5.
                If Me.OLstarter5.Text = Me.OLstarter1.Text Then
                    Me.editNAME1.SelectedItem = "(none)"
                End If

                ' Checks slot 2 against the newly chosen name, in the same way as the other slots.
                If Me.OLstarter5.Text = Me.OLstarter2.Text Then
                    Me.editNAME2.SelectedItem = "(none)"
                End If

                ' Checks slot 4 last; after this block the fifth slot's name appears in no other
                ' OL label, unless clearing a combo led elsewhere to the same name being set
                ' again.
                If Me.OLstarter5.Text = Me.OLstarter4.Text Then
                    Me.editNAME4.SelectedItem = "(none)"
                End If

            End If
        End If

        'recalc ratings
        CalcRatings()
    End Sub

    ''' <summary>
    ''' Builds the two-slot kick-returner editor. Both combos get the same candidate list, then each
    ''' is pointed at its slot's current starter. The order matters: old state is cleared, the lists
    ''' are filled, and only then are selections made, because SelectedItem can only select an entry
    ''' already in the list.
    ''' </summary>
    Private Sub KRstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRstarter1.DoubleClick
        ' Called before the edit controls are reused, so state from a previous position group's
        ' edit session is reset first.
        Cleardepth()

        ' These labels also switch the editor out of OL mode, so the OL update in
        ' editNAME5_SelectedIndexChanged is skipped while KR slots are being edited.
        Me.editPOS1.Text = "KR A"
        Me.editPOS2.Text = "KR B"

        ' Clearing first stops repeated double-clicks from adding the roster to the lists a second
        ' time.
        Me.editNAME1.Items.Clear()
        Me.editNAME2.Items.Clear()

        ' Roster names are read into locals so the selection chains below can compare each starter
        ' label against every rostered player's name.
        Dim RB1 As String = Me.RB1name.Text
        Dim RB2 As String = Me.RB2name.Text
        Dim RB3 As String = Me.RB3name.Text
        Dim RB4 As String = Me.RB4name.Text
        Dim RB5 As String = Me.RB5name.Text

        Dim WR1 As String = Me.WR1name.Text
        Dim WR2 As String = Me.WR2name.Text
        Dim WR3 As String = Me.WR3name.Text
        Dim WR4 As String = Me.WR4name.Text
        Dim WR5 As String = Me.WR5name.Text
        Dim WR6 As String = Me.WR6name.Text
        Dim WR7 As String = Me.WR7name.Text
        Dim WR8 As String = Me.WR8name.Text

        Dim DB1 As String = Me.DB1name.Text
        Dim DB2 As String = Me.DB2name.Text
        Dim DB3 As String = Me.DB3name.Text
        Dim DB4 As String = Me.DB4name.Text
        Dim DB5 As String = Me.DB5name.Text
        Dim DB6 As String = Me.DB6name.Text

        Dim KR1 As String = Me.KR1name.Text
        Dim KR2 As String = Me.KR2name.Text
        Dim KR3 As String = Me.KR3name.Text
        Dim KR4 As String = Me.KR4name.Text


        'RESET THE COLORS JUST TO BE SURE
        Me.KRstarter1.ForeColor = Me.roadplayer.ForeColor
        ' Both KR labels go back to the roadplayer colors before editing, whatever highlight they
        ' had before.
        Me.KRstarter1.BackColor = Me.roadplayer.BackColor
        Me.KRstarter2.ForeColor = Me.roadplayer.ForeColor
        Me.KRstarter2.BackColor = Me.roadplayer.BackColor

        ' Only names longer than one character are offered, so empty roster rows are left out.
        ' Dedicated KRs are listed first with no position tag, for example "Lee [80]". Every combo
        ' entry carries the player's KR rating, not their rating at their main position.
        If Me.KR1name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.KR1name.Text & " [" & Me.KR1KRrating.Text & "]")
            Me.editNAME2.Items.Add(Me.KR1name.Text & " [" & Me.KR1KRrating.Text & "]")
        End If

        If Me.KR2name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.KR2name.Text & " [" & Me.KR2KRrating.Text & "]")
            Me.editNAME2.Items.Add(Me.KR2name.Text & " [" & Me.KR2KRrating.Text & "]")
        End If

        If Me.KR3name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.KR3name.Text & " [" & Me.KR3KRrating.Text & "]")
            Me.editNAME2.Items.Add(Me.KR3name.Text & " [" & Me.KR3KRrating.Text & "]")
        End If

        If Me.KR4name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.KR4name.Text & " [" & Me.KR4KRrating.Text & "]")
            Me.editNAME2.Items.Add(Me.KR4name.Text & " [" & Me.KR4KRrating.Text & "]")
        End If

        ' DBs are tagged after the rating, for example a DB2 named "Cole" with KR rating 64
        ' becomes "Cole [64 DB]". The strings built for SelectedItem further down must match this
        ' format exactly, or the selection finds no entry.
        If Me.DB1name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.DB1name.Text & " [" & Me.DB1KRrating.Text & " DB]")
            Me.editNAME2.Items.Add(Me.DB1name.Text & " [" & Me.DB1KRrating.Text & " DB]")
        End If

        If Me.DB2name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.DB2name.Text & " [" & Me.DB2KRrating.Text & " DB]")
            Me.editNAME2.Items.Add(Me.DB2name.Text & " [" & Me.DB2KRrating.Text & " DB]")
        End If

        If Me.DB3name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.DB3name.Text & " [" & Me.DB3KRrating.Text & " DB]")
            Me.editNAME2.Items.Add(Me.DB3name.Text & " [" & Me.DB3KRrating.Text & " DB]")
        End If

        If Me.DB4name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.DB4name.Text & " [" & Me.DB4KRrating.Text & " DB]")
            Me.editNAME2.Items.Add(Me.DB4name.Text & " [" & Me.DB4KRrating.Text & " DB]")
        End If

        If Me.DB5name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.DB5name.Text & " [" & Me.DB5KRrating.Text & " DB]")
            Me.editNAME2.Items.Add(Me.DB5name.Text & " [" & Me.DB5KRrating.Text & " DB]")
        End If

        If Me.DB6name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.DB6name.Text & " [" & Me.DB6KRrating.Text & " DB]")
            Me.editNAME2.Items.Add(Me.DB6name.Text & " [" & Me.DB6KRrating.Text & " DB]")
        End If

        ' Wide receivers come next in the list, tagged " WR", for example "Jones [55 WR]".
        If Me.WR1name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR1name.Text & " [" & Me.WR1KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR1name.Text & " [" & Me.WR1KRrating.Text & " WR]")
        End If

        If Me.WR2name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR2name.Text & " [" & Me.WR2KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR2name.Text & " [" & Me.WR2KRrating.Text & " WR]")
        End If

        If Me.WR3name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR3name.Text & " [" & Me.WR3KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR3name.Text & " [" & Me.WR3KRrating.Text & " WR]")
        End If

        If Me.WR4name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR4name.Text & " [" & Me.WR4KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR4name.Text & " [" & Me.WR4KRrating.Text & " WR]")
        End If

        If Me.WR5name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR5name.Text & " [" & Me.WR5KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR5name.Text & " [" & Me.WR5KRrating.Text & " WR]")
        End If

        If Me.WR6name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR6name.Text & " [" & Me.WR6KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR6name.Text & " [" & Me.WR6KRrating.Text & " WR]")
        End If

        If Me.WR7name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR7name.Text & " [" & Me.WR7KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR7name.Text & " [" & Me.WR7KRrating.Text & " WR]")
        End If

        If Me.WR8name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.WR8name.Text & " [" & Me.WR8KRrating.Text & " WR]")
            Me.editNAME2.Items.Add(Me.WR8name.Text & " [" & Me.WR8KRrating.Text & " WR]")
        End If

        ' Running backs are added last, tagged " RB".
        If Me.RB1name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.RB1name.Text & " [" & Me.RB1KRrating.Text & " RB]")
            Me.editNAME2.Items.Add(Me.RB1name.Text & " [" & Me.RB1KRrating.Text & " RB]")
        End If

        If Me.RB2name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.RB2name.Text & " [" & Me.RB2KRrating.Text & " RB]")
            Me.editNAME2.Items.Add(Me.RB2name.Text & " [" & Me.RB2KRrating.Text & " RB]")
        End If

        If Me.RB3name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.RB3name.Text & " [" & Me.RB3KRrating.Text & " RB]")
            Me.editNAME2.Items.Add(Me.RB3name.Text & " [" & Me.RB3KRrating.Text & " RB]")
        End If

        If Me.RB4name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.RB4name.Text & " [" & Me.RB4KRrating.Text & " RB]")
            Me.editNAME2.Items.Add(Me.RB4name.Text & " [" & Me.RB4KRrating.Text & " RB]")
        End If
        If Me.RB5name.Text.Length > 1 Then
            Me.editNAME1.Items.Add(Me.RB5name.Text & " [" & Me.RB5KRrating.Text & " RB]")
            Me.editNAME2.Items.Add(Me.RB5name.Text & " [" & Me.RB5KRrating.Text & " RB]")
        End If

        ' "(none)" goes at the end of both lists, so each combo always holds at least one entry.
        ' This lets a slot be emptied and gives the fallback below something to select.
        Me.editNAME1.Items.Add("(none)")
        Me.editNAME2.Items.Add("(none)")

        ' The first matching name wins, checked in the order RB, WR, DB, then KR. This is not the
        ' order the list was filled in. A name present in two rosters is therefore preselected as
        ' its RB or WR entry rather than its KR entry.
        If Me.KRstarter1.Text = RB1 Then
            Me.editNAME1.SelectedItem = Me.RB1name.Text & " [" & Me.RB1KRrating.Text & " RB]"
        ElseIf Me.KRstarter1.Text = RB2 Then
            Me.editNAME1.SelectedItem = Me.RB2name.Text & " [" & Me.RB2KRrating.Text & " RB]"
        ElseIf Me.KRstarter1.Text = RB3 Then
            Me.editNAME1.SelectedItem = Me.RB3name.Text & " [" & Me.RB3KRrating.Text & " RB]"
        ElseIf Me.KRstarter1.Text = RB4 Then
            Me.editNAME1.SelectedItem = Me.RB4name.Text & " [" & Me.RB4KRrating.Text & " RB]"
        ElseIf Me.KRstarter1.Text = RB5 Then
            Me.editNAME1.SelectedItem = Me.RB5name.Text & " [" & Me.RB5KRrating.Text & " RB]"


        ElseIf Me.KRstarter1.Text = WR1 Then
            ' Receivers are only checked once no RB name matched the first slot's starter.
            Me.editNAME1.SelectedItem = Me.WR1name.Text & " [" & Me.WR1KRrating.Text & " WR]"
        ElseIf Me.KRstarter1.Text = WR2 Then
            Me.editNAME1.SelectedItem = Me.WR2name.Text & " [" & Me.WR2KRrating.Text & " WR]"
        ElseIf Me.KRstarter1.Text = WR3 Then
            Me.editNAME1.SelectedItem = Me.WR3name.Text & " [" & Me.WR3KRrating.Text & " WR]"
        ElseIf Me.KRstarter1.Text = WR4 Then
            Me.editNAME1.SelectedItem = Me.WR4name.Text & " [" & Me.WR4KRrating.Text & " WR]"
        ElseIf Me.KRstarter1.Text = WR5 Then
            Me.editNAME1.SelectedItem = Me.WR5name.Text & " [" & Me.WR5KRrating.Text & " WR]"
        ElseIf Me.KRstarter1.Text = WR6 Then
            Me.editNAME1.SelectedItem = Me.WR6name.Text & " [" & Me.WR6KRrating.Text & " WR]"
        ElseIf Me.KRstarter1.Text = WR7 Then
            Me.editNAME1.SelectedItem = Me.WR7name.Text & " [" & Me.WR7KRrating.Text & " WR]"
        ElseIf Me.KRstarter1.Text = WR8 Then
            Me.editNAME1.SelectedItem = Me.WR8name.Text & " [" & Me.WR8KRrating.Text & " WR]"


        ElseIf Me.KRstarter1.Text = DB1 Then
            ' Defensive backs are checked after backs and receivers, using the " DB" tagged
            ' string.
            Me.editNAME1.SelectedItem = Me.DB1name.Text & " [" & Me.DB1KRrating.Text & " DB]"
        ElseIf Me.KRstarter1.Text = DB2 Then
            Me.editNAME1.SelectedItem = Me.DB2name.Text & " [" & Me.DB2KRrating.Text & " DB]"
        ElseIf Me.KRstarter1.Text = DB3 Then
            Me.editNAME1.SelectedItem = Me.DB3name.Text & " [" & Me.DB3KRrating.Text & " DB]"
        ElseIf Me.KRstarter1.Text = DB4 Then
            Me.editNAME1.SelectedItem = Me.DB4name.Text & " [" & Me.DB4KRrating.Text & " DB]"
        ElseIf Me.KRstarter1.Text = DB5 Then
            Me.editNAME1.SelectedItem = Me.DB5name.Text & " [" & Me.DB5KRrating.Text & " DB]"
        ElseIf Me.KRstarter1.Text = DB6 Then
            Me.editNAME1.SelectedItem = Me.DB6name.Text & " [" & Me.DB6KRrating.Text & " DB]"

        ElseIf Me.KRstarter1.Text = KR1 Then
            ' Dedicated KRs are checked last, and their strings have no position tag, matching how
            ' they were added.
            Me.editNAME1.SelectedItem = Me.KR1name.Text & " [" & Me.KR1KRrating.Text & "]"
        ElseIf Me.KRstarter1.Text = KR2 Then
            Me.editNAME1.SelectedItem = Me.KR2name.Text & " [" & Me.KR2KRrating.Text & "]"
        ElseIf Me.KRstarter1.Text = KR3 Then
            Me.editNAME1.SelectedItem = Me.KR3name.Text & " [" & Me.KR3KRrating.Text & "]"
        ElseIf Me.KRstarter1.Text = KR4 Then
            Me.editNAME1.SelectedItem = Me.KR4name.Text & " [" & Me.KR4KRrating.Text & "]"
        Else
            ' The list always holds "(none)" by this point, so a starter name found in no roster
            ' shows as an empty slot.
            If Me.editNAME1.Items.Count > 0 Then Me.editNAME1.SelectedItem = "(none)"
        End If

        'KR2 POS
        If Me.KRstarter2.Text = RB1 Then
            ' The second slot uses its own chain with the same order. Nothing stops both slots
            ' preselecting the same player, because this routine has no duplicate check.
            Me.editNAME2.SelectedItem = Me.RB1name.Text & " [" & Me.RB1KRrating.Text & " RB]"
        ElseIf Me.KRstarter2.Text = RB2 Then
            Me.editNAME2.SelectedItem = Me.RB2name.Text & " [" & Me.RB2KRrating.Text & " RB]"
        ElseIf Me.KRstarter2.Text = RB3 Then
            Me.editNAME2.SelectedItem = Me.RB3name.Text & " [" & Me.RB3KRrating.Text & " RB]"
        ElseIf Me.KRstarter2.Text = RB4 Then
            Me.editNAME2.SelectedItem = Me.RB4name.Text & " [" & Me.RB4KRrating.Text & " RB]"
        ElseIf Me.KRstarter2.Text = RB5 Then
            Me.editNAME2.SelectedItem = Me.RB5name.Text & " [" & Me.RB5KRrating.Text & " RB]"


        ElseIf Me.KRstarter2.Text = WR1 Then
            ' Receivers are checked for the second slot only after every RB name fails to match.
            Me.editNAME2.SelectedItem = Me.WR1name.Text & " [" & Me.WR1KRrating.Text & " WR]"
        ElseIf Me.KRstarter2.Text = WR2 Then
            Me.editNAME2.SelectedItem = Me.WR2name.Text & " [" & Me.WR2KRrating.Text & " WR]"
        ElseIf Me.KRstarter2.Text = WR3 Then
            Me.editNAME2.SelectedItem = Me.WR3name.Text & " [" & Me.WR3KRrating.Text & " WR]"
        ElseIf Me.KRstarter2.Text = WR4 Then
            Me.editNAME2.SelectedItem = Me.WR4name.Text & " [" & Me.WR4KRrating.Text & " WR]"
        ElseIf Me.KRstarter2.Text = WR5 Then
            Me.editNAME2.SelectedItem = Me.WR5name.Text & " [" & Me.WR5KRrating.Text & " WR]"
        ElseIf Me.KRstarter2.Text = WR6 Then
            Me.editNAME2.SelectedItem = Me.WR6name.Text & " [" & Me.WR6KRrating.Text & " WR]"
        ElseIf Me.KRstarter2.Text = WR7 Then
            Me.editNAME2.SelectedItem = Me.WR7name.Text & " [" & Me.WR7KRrating.Text & " WR]"
        ElseIf Me.KRstarter2.Text = WR8 Then
            Me.editNAME2.SelectedItem = Me.WR8name.Text & " [" & Me.WR8KRrating.Text & " WR]"


        ElseIf Me.KRstarter2.Text = DB1 Then
            ' Defensive-back matching for the second slot, using the same " DB" tagged format as
            ' the list entries.
            Me.editNAME2.SelectedItem = Me.DB1name.Text & " [" & Me.DB1KRrating.Text & " DB]"
        ElseIf Me.KRstarter2.Text = DB2 Then
            Me.editNAME2.SelectedItem = Me.DB2name.Text & " [" & Me.DB2KRrating.Text & " DB]"
        ElseIf Me.KRstarter2.Text = DB3 Then
            Me.editNAME2.SelectedItem = Me.DB3name.Text & " [" & Me.DB3KRrating.Text & " DB]"
        ElseIf Me.KRstarter2.Text = DB4 Then
            Me.editNAME2.SelectedItem = Me.DB4name.Text & " [" & Me.DB4KRrating.Text & " DB]"
        ElseIf Me.KRstarter2.Text = DB5 Then
            Me.editNAME2.SelectedItem = Me.DB5name.Text & " [" & Me.DB5KRrating.Text & " DB]"
        ElseIf Me.KRstarter2.Text = DB6 Then
            Me.editNAME2.SelectedItem = Me.DB6name.Text & " [" & Me.DB6KRrating.Text & " DB]"


        ElseIf Me.KRstarter2.Text = KR1 Then
            ' Dedicated-KR matching for the second slot, with no position tag in the string.
            Me.editNAME2.SelectedItem = Me.KR1name.Text & " [" & Me.KR1KRrating.Text & "]"
        ElseIf Me.KRstarter2.Text = KR2 Then
            Me.editNAME2.SelectedItem = Me.KR2name.Text & " [" & Me.KR2KRrating.Text & "]"
        ElseIf Me.KRstarter2.Text = KR3 Then
            Me.editNAME2.SelectedItem = Me.KR3name.Text & " [" & Me.KR3KRrating.Text & "]"
        ElseIf Me.KRstarter2.Text = KR4 Then
            Me.editNAME2.SelectedItem = Me.KR4name.Text & " [" & Me.KR4KRrating.Text & "]"
        Else
            ' Falls back to "(none)" when the second starter's name is found in none of the roster
            ' fields.
            If Me.editNAME2.Items.Count > 0 Then Me.editNAME2.SelectedItem = "(none)"
        End If

        'SHOW THE EDIT CONTROLS
        Me.editNAME1.Visible = True
        ' The position captions and both name boxes appear only after their contents and
        ' selections are set. The user never sees a half-filled list.
        Me.editPOS1.Visible = True
        Me.editNAME2.Visible = True
        Me.editPOS2.Visible = True
    End Sub

    ''' <summary>
    ''' Both KR labels open the same editor for both slots, so which label was double-clicked makes
    ''' no difference.
    ''' </summary>
    Private Sub KRstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRstarter2.DoubleClick
        'DO DOUBLE CLICK
        KRstarter1_DoubleClick(Nothing, Nothing)
    End Sub

End Class
