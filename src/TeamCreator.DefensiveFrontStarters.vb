' Double-clicking any of the four LB or DL starter labels loads the same four shared editor lists
' (editNAME1 to editNAME4) with that group's six players. It also sets the editPOS captions to the
' group code and preselects in each list the player currently shown on the matching starter label.
' The LB and DL handlers follow identical steps and differ only in which controls they read. The
' handlers for starters 2 to 4 just call the starter-1 handler, so every label in a group opens
' the same editor. Because both groups reuse the editNAME and editPOS controls, each handler calls
' Cleardepth and then clears and refills them. A separate handler keeps baseDstarters on the same
' position as defpstyle.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the LB starter editor. It ignores sender and e, which is why the starter 2 to 4
    ''' handlers can call it with Nothing. The result for every editor list is the same: each named
    ''' LB slot is listed, "(none)" is added last, and the current starter is selected, or "(none)"
    ''' when there is no match.
    ''' </summary>
    Private Sub LBstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBstarter1.DoubleClick
        ' Cleardepth runs before the edit controls are refilled, so whatever it resets cannot
        ' overwrite the LB values set below.
        Cleardepth()
        ' All four editor rows get the same group code, because each row edits one of the four LB
        ' starter labels.
        editPOS1.Text = "LB" : editPOS2.Text = "LB" : editPOS3.Text = "LB" : editPOS4.Text = "LB"
        ' The lists are shared with the DL editor and with earlier opens, so they must be emptied
        ' first. Otherwise entries would pile up and a stale player could be selected.
        editNAME1.Items.Clear() : editNAME2.Items.Clear() : editNAME3.Items.Clear() : editNAME4.Items.Clear()
        ' Slot names are captured here and later compared with each starter label's text. The
        ' first slot whose name equals that text is the one selected.
        Dim x1 As String = LB1name.Text
        Dim x2 As String = LB2name.Text
        Dim x3 As String = LB3name.Text
        Dim x4 As String = LB4name.Text
        Dim x5 As String = LB5name.Text
        Dim x6 As String = LB6name.Text
        ' All four starter labels take roadplayer's fore and back colours, so none keeps a
        ' different colour while the editor is open.
        LBstarter1.ForeColor = roadplayer.ForeColor : LBstarter1.BackColor = roadplayer.BackColor
        LBstarter2.ForeColor = roadplayer.ForeColor : LBstarter2.BackColor = roadplayer.BackColor
        LBstarter3.ForeColor = roadplayer.ForeColor : LBstarter3.BackColor = roadplayer.BackColor
        LBstarter4.ForeColor = roadplayer.ForeColor : LBstarter4.BackColor = roadplayer.BackColor

        ' Only slots whose name is longer than one character are offered. An empty or
        ' one-character name adds no entry to any list, so a list can hold anywhere from zero to
        ' six players plus "(none)".
        If LB1name.Text.Length > 1 Then
            ' Each entry is the name followed by three rating texts in brackets. For example, name
            ' "Smith" with ratings "7", "5" and "3" gives "Smith [7P 5R 3B ]". The selection code
            ' below rebuilds this exact string, so both places must keep the same format.
            editNAME1.Items.Add(LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]")
            editNAME2.Items.Add(LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]")
            editNAME3.Items.Add(LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]")
            editNAME4.Items.Add(LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]")
        End If
        ' The same player entry goes into all four lists, so every starter position can be given
        ' any of the LB players, and the lists stay in the same order.
        If LB2name.Text.Length > 1 Then
            editNAME1.Items.Add(LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]")
            editNAME2.Items.Add(LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]")
            editNAME3.Items.Add(LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]")
            editNAME4.Items.Add(LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]")
        End If
        If LB3name.Text.Length > 1 Then
            editNAME1.Items.Add(LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]")
            editNAME2.Items.Add(LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]")
            editNAME3.Items.Add(LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]")
            editNAME4.Items.Add(LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]")
        End If
        If LB4name.Text.Length > 1 Then
            editNAME1.Items.Add(LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]")
            editNAME2.Items.Add(LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]")
            editNAME3.Items.Add(LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]")
            editNAME4.Items.Add(LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]")
        End If
        If LB5name.Text.Length > 1 Then
            editNAME1.Items.Add(LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]")
            editNAME2.Items.Add(LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]")
            editNAME3.Items.Add(LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]")
            editNAME4.Items.Add(LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]")
        End If
        If LB6name.Text.Length > 1 Then
            editNAME1.Items.Add(LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]")
            editNAME2.Items.Add(LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]")
            editNAME3.Items.Add(LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]")
            editNAME4.Items.Add(LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]")
        End If

        ' "(none)" is always the last entry of each list. It is the fallback selection whenever
        ' the starter label matches no listed player.
        editNAME1.Items.Add("(none)") : editNAME2.Items.Add("(none)") : editNAME3.Items.Add("(none)") : editNAME4.Items.Add("(none)")

        ' The checks run from slot 1 to 6 and stop at the first match. If two slots share the
        ' starter's name, the lower slot's entry is selected. When nothing matches, "(none)" is
        ' chosen.
        If LBstarter1.Text = x1 Then editNAME1.SelectedItem = LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]" _
        Else If LBstarter1.Text = x2 Then editNAME1.SelectedItem = LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]" _
        Else If LBstarter1.Text = x3 Then editNAME1.SelectedItem = LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]" _
        Else If LBstarter1.Text = x4 Then editNAME1.SelectedItem = LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]" _
        Else If LBstarter1.Text = x5 Then editNAME1.SelectedItem = LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]" _
        Else If LBstarter1.Text = x6 Then editNAME1.SelectedItem = LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]" _
        Else If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
        ' A match can still leave nothing selected. If the matched slot's name was one character
        ' or empty, its entry was never added, so the rebuilt string is not in the list. This
        ' check makes sure such a list ends up on "(none)".
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
        ' Starter 2 is matched the same way against the same six captured names, but the result
        ' goes into editNAME2.
        If LBstarter2.Text = x1 Then editNAME2.SelectedItem = LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]" _
        Else If LBstarter2.Text = x2 Then editNAME2.SelectedItem = LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]" _
        Else If LBstarter2.Text = x3 Then editNAME2.SelectedItem = LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]" _
        Else If LBstarter2.Text = x4 Then editNAME2.SelectedItem = LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]" _
        Else If LBstarter2.Text = x5 Then editNAME2.SelectedItem = LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]" _
        Else If LBstarter2.Text = x6 Then editNAME2.SelectedItem = LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]" _
        Else If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
        ' Starter 3 goes into editNAME3, using the same first-match order and the same "(none)"
        ' fallback.
        If LBstarter3.Text = x1 Then editNAME3.SelectedItem = LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]" _
        Else If LBstarter3.Text = x2 Then editNAME3.SelectedItem = LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]" _
        Else If LBstarter3.Text = x3 Then editNAME3.SelectedItem = LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]" _
        Else If LBstarter3.Text = x4 Then editNAME3.SelectedItem = LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]" _
        Else If LBstarter3.Text = x5 Then editNAME3.SelectedItem = LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]" _
        Else If LBstarter3.Text = x6 Then editNAME3.SelectedItem = LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]" _
        Else If editNAME3.Items.Count > 0 Then editNAME3.SelectedItem = "(none)"
        If editNAME3.SelectedIndex = -1 Then editNAME3.SelectedItem = "(none)"
        ' Starter 4 is matched like the others even when its label is hidden, so editNAME4 always
        ' holds a valid selection.
        If LBstarter4.Text = x1 Then editNAME4.SelectedItem = LB1name.Text + " [" + LB1INTrating.Text + "P " + LB1TFLrating.Text + "R " + LB1SKrating.Text + "B ]" _
        Else If LBstarter4.Text = x2 Then editNAME4.SelectedItem = LB2name.Text + " [" + LB2INTrating.Text + "P " + LB2TFLrating.Text + "R " + LB2SKrating.Text + "B ]" _
        Else If LBstarter4.Text = x3 Then editNAME4.SelectedItem = LB3name.Text + " [" + LB3INTrating.Text + "P " + LB3TFLrating.Text + "R " + LB3SKrating.Text + "B ]" _
        Else If LBstarter4.Text = x4 Then editNAME4.SelectedItem = LB4name.Text + " [" + LB4INTrating.Text + "P " + LB4TFLrating.Text + "R " + LB4SKrating.Text + "B ]" _
        Else If LBstarter4.Text = x5 Then editNAME4.SelectedItem = LB5name.Text + " [" + LB5INTrating.Text + "P " + LB5TFLrating.Text + "R " + LB5SKrating.Text + "B ]" _
        Else If LBstarter4.Text = x6 Then editNAME4.SelectedItem = LB6name.Text + " [" + LB6INTrating.Text + "P " + LB6TFLrating.Text + "R " + LB6SKrating.Text + "B ]" _
        Else If editNAME4.Items.Count > 0 Then editNAME4.SelectedItem = "(none)"
        ' After this line every one of the four lists has a selection, either a player entry or
        ' "(none)".
        If editNAME4.SelectedIndex = -1 Then editNAME4.SelectedItem = "(none)"
        ' The first three editor rows are always shown for LB.
        editNAME1.Visible = True : editPOS1.Visible = True : editNAME2.Visible = True : editPOS2.Visible = True : editNAME3.Visible = True : editPOS3.Visible = True
        ' In a single-line If, statements joined by a colon all belong to the Then branch. So
        ' editNAME4 and editPOS4 are both shown only when the fourth starter label is visible, and
        ' both stay as they were otherwise.
        If LBstarter4.Visible = True Then editNAME4.Visible = True : editPOS4.Visible = True
    End Sub

    ''' <summary>
    ''' Delegates to the starter-1 handler, so double-clicking starter 2 opens the identical editor.
    ''' </summary>
    Private Sub LBstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBstarter2.DoubleClick
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same delegation for starter 3; the editor never records which label was double-clicked.
    ''' </summary>
    Private Sub LBstarter3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBstarter3.DoubleClick
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same delegation for starter 4.
    ''' </summary>
    Private Sub LBstarter4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBstarter4.DoubleClick
        LBstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the DL starter editor. It repeats the LB handler step by step but reads the DL slot
    ''' labels and DL starter labels. Any change to the entry format or the selection rules must be
    ''' made in both handlers to keep them in step.
    ''' </summary>
    Private Sub DLstarter1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLstarter1.DoubleClick
        ' As in the LB handler, Cleardepth is called before any edit control is set.
        Cleardepth()
        ' Marks every editor row as DL. This overwrites the LB captions if the LB editor was
        ' opened last.
        editPOS1.Text = "DL" : editPOS2.Text = "DL" : editPOS3.Text = "DL" : editPOS4.Text = "DL"
        ' Removes any LB or earlier DL entries so that only the current DL slots are listed.
        editNAME1.Items.Clear() : editNAME2.Items.Clear() : editNAME3.Items.Clear() : editNAME4.Items.Clear()
        ' The six DL slot names captured here decide, in slot order, which entry each DL starter
        ' selects.
        Dim x1 As String = DL1name.Text
        Dim x2 As String = DL2name.Text
        Dim x3 As String = DL3name.Text
        Dim x4 As String = DL4name.Text
        Dim x5 As String = DL5name.Text
        Dim x6 As String = DL6name.Text
        ' The DL starter labels are recoloured to roadplayer's colours, just as the LB labels are
        ' in the LB handler.
        DLstarter1.ForeColor = roadplayer.ForeColor : DLstarter1.BackColor = roadplayer.BackColor
        DLstarter2.ForeColor = roadplayer.ForeColor : DLstarter2.BackColor = roadplayer.BackColor
        DLstarter3.ForeColor = roadplayer.ForeColor : DLstarter3.BackColor = roadplayer.BackColor
        DLstarter4.ForeColor = roadplayer.ForeColor : DLstarter4.BackColor = roadplayer.BackColor
        ' Same rule as for LB: a name must be longer than one character to be listed, for example
        ' "Li" is listed but "J" is not.
        If DL1name.Text.Length > 1 Then
            ' The string built here must match, character for character, the one rebuilt in the
            ' selection checks below. Otherwise the selection silently fails and falls back to
            ' "(none)".
            editNAME1.Items.Add(DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]")
            editNAME2.Items.Add(DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]")
            editNAME3.Items.Add(DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]")
            editNAME4.Items.Add(DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]")
        End If
        If DL2name.Text.Length > 1 Then
            editNAME1.Items.Add(DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]")
            editNAME2.Items.Add(DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]")
            editNAME3.Items.Add(DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]")
            editNAME4.Items.Add(DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]")
        End If
        If DL3name.Text.Length > 1 Then
            editNAME1.Items.Add(DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]")
            editNAME2.Items.Add(DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]")
            editNAME3.Items.Add(DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]")
            editNAME4.Items.Add(DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]")
        End If
        If DL4name.Text.Length > 1 Then
            editNAME1.Items.Add(DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]")
            editNAME2.Items.Add(DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]")
            editNAME3.Items.Add(DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]")
            editNAME4.Items.Add(DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]")
        End If
        If DL5name.Text.Length > 1 Then
            editNAME1.Items.Add(DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]")
            editNAME2.Items.Add(DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]")
            editNAME3.Items.Add(DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]")
            editNAME4.Items.Add(DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]")
        End If
        If DL6name.Text.Length > 1 Then
            editNAME1.Items.Add(DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]")
            editNAME2.Items.Add(DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]")
            editNAME3.Items.Add(DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]")
            editNAME4.Items.Add(DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]")
        End If
        ' "(none)" comes after all DL players, so its position is the number of listed players.
        editNAME1.Items.Add("(none)") : editNAME2.Items.Add("(none)") : editNAME3.Items.Add("(none)") : editNAME4.Items.Add("(none)")
        ' First match wins across slots 1 to 6. For example, if DLstarter1 shows the same name as
        ' DL3 and DL5, DL3's entry is selected.
        If DLstarter1.Text = x1 Then editNAME1.SelectedItem = DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]" _
        Else If DLstarter1.Text = x2 Then editNAME1.SelectedItem = DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]" _
        Else If DLstarter1.Text = x3 Then editNAME1.SelectedItem = DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]" _
        Else If DLstarter1.Text = x4 Then editNAME1.SelectedItem = DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]" _
        Else If DLstarter1.Text = x5 Then editNAME1.SelectedItem = DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]" _
        Else If DLstarter1.Text = x6 Then editNAME1.SelectedItem = DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]" _
        Else If editNAME1.Items.Count > 0 Then editNAME1.SelectedItem = "(none)"
        ' Covers the case where a match was found but the matching slot was never listed, so the
        ' list would otherwise have no selection.
        If editNAME1.SelectedIndex = -1 Then editNAME1.SelectedItem = "(none)"
        ' Starter 2 is matched into editNAME2 with the same rules.
        If DLstarter2.Text = x1 Then editNAME2.SelectedItem = DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]" _
        Else If DLstarter2.Text = x2 Then editNAME2.SelectedItem = DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]" _
        Else If DLstarter2.Text = x3 Then editNAME2.SelectedItem = DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]" _
        Else If DLstarter2.Text = x4 Then editNAME2.SelectedItem = DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]" _
        Else If DLstarter2.Text = x5 Then editNAME2.SelectedItem = DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]" _
        Else If DLstarter2.Text = x6 Then editNAME2.SelectedItem = DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]" _
        Else If editNAME2.Items.Count > 0 Then editNAME2.SelectedItem = "(none)"
        If editNAME2.SelectedIndex = -1 Then editNAME2.SelectedItem = "(none)"
        ' Starter 3 is matched into editNAME3 with the same rules.
        If DLstarter3.Text = x1 Then editNAME3.SelectedItem = DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]" _
        Else If DLstarter3.Text = x2 Then editNAME3.SelectedItem = DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]" _
        Else If DLstarter3.Text = x3 Then editNAME3.SelectedItem = DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]" _
        Else If DLstarter3.Text = x4 Then editNAME3.SelectedItem = DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]" _
        Else If DLstarter3.Text = x5 Then editNAME3.SelectedItem = DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]" _
        Else If DLstarter3.Text = x6 Then editNAME3.SelectedItem = DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]" _
        Else If editNAME3.Items.Count > 0 Then editNAME3.SelectedItem = "(none)"
        If editNAME3.SelectedIndex = -1 Then editNAME3.SelectedItem = "(none)"
        ' Starter 4 is matched into editNAME4 whether or not DLstarter4 is visible.
        If DLstarter4.Text = x1 Then editNAME4.SelectedItem = DL1name.Text + " [" + DL1INTrating.Text + "P " + DL1TFLrating.Text + "R " + DL1SKrating.Text + "B ]" _
        Else If DLstarter4.Text = x2 Then editNAME4.SelectedItem = DL2name.Text + " [" + DL2INTrating.Text + "P " + DL2TFLrating.Text + "R " + DL2SKrating.Text + "B ]" _
        Else If DLstarter4.Text = x3 Then editNAME4.SelectedItem = DL3name.Text + " [" + DL3INTrating.Text + "P " + DL3TFLrating.Text + "R " + DL3SKrating.Text + "B ]" _
        Else If DLstarter4.Text = x4 Then editNAME4.SelectedItem = DL4name.Text + " [" + DL4INTrating.Text + "P " + DL4TFLrating.Text + "R " + DL4SKrating.Text + "B ]" _
        Else If DLstarter4.Text = x5 Then editNAME4.SelectedItem = DL5name.Text + " [" + DL5INTrating.Text + "P " + DL5TFLrating.Text + "R " + DL5SKrating.Text + "B ]" _
        Else If DLstarter4.Text = x6 Then editNAME4.SelectedItem = DL6name.Text + " [" + DL6INTrating.Text + "P " + DL6TFLrating.Text + "R " + DL6SKrating.Text + "B ]" _
        Else If editNAME4.Items.Count > 0 Then editNAME4.SelectedItem = "(none)"
        ' Guarantees the fourth DL list also ends with a selection.
        If editNAME4.SelectedIndex = -1 Then editNAME4.SelectedItem = "(none)"
        ' Rows 1 to 3 of the DL editor are always made visible.
        editNAME1.Visible = True : editPOS1.Visible = True : editNAME2.Visible = True : editPOS2.Visible = True : editNAME3.Visible = True : editPOS3.Visible = True
        ' Both the fourth name list and its position caption depend on DLstarter4 being visible,
        ' because of the single-line If with colon-joined statements.
        If DLstarter4.Visible = True Then editNAME4.Visible = True : editPOS4.Visible = True
    End Sub

    ''' <summary>
    ''' Any DL starter label opens the same DL editor through the starter-1 handler.
    ''' </summary>
    Private Sub DLstarter2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLstarter2.DoubleClick
        DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same delegation for DL starter 3.
    ''' </summary>
    Private Sub DLstarter3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLstarter3.DoubleClick
        DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same delegation for DL starter 4.
    ''' </summary>
    Private Sub DLstarter4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLstarter4.DoubleClick
        DLstarter1_DoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Keeps baseDstarters on the same position as defpstyle whenever defpstyle's selection
    ''' changes.
    ''' </summary>
    Private Sub defpstyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles defpstyle.SelectedIndexChanged
        ' Copies the index, not the item, so the two lists must hold their choices in the same
        ' order. If defpstyle is at index 3, baseDstarters moves to its own fourth entry. An index
        ' of -1 clears baseDstarters, and an index at or beyond baseDstarters' item count raises
        ' ArgumentOutOfRangeException.
        baseDstarters.SelectedIndex = defpstyle.SelectedIndex
    End Sub


End Class
