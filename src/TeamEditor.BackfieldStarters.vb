' Drives part of a team editor form: helmet-source controls, one accent color channel, and the QB
' and RB starter pickers. The helmet checkbox and the selected index of Flipper together decide
' which preload lists or file-load buttons are shown, and the CreatorVfromfile and
' CreatorHfromfile flags are cleared when a preload list takes over. The accent handler keeps the
' namebackaccentR field in 0 to 255 and repaints two swatches from the three shared channel
' fields. Each starter double-click handler calls Cleardepth, rebuilds editNAME1 (and editNAME2
' for RB) from the roster fields, preselects the entry whose name equals the starter label's text,
' and then shows the pickers.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checked and unchecked states map the Flipper index differently: when checked, 0 shows only
    ''' VhelmetPL, 1 only HhelmetPL, and any other index shows both; when unchecked, 2 shows both
    ''' load buttons, 1 only HomHelmLoad, and any other index only Vizhelmload.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles PreloadHelmet.CheckedChanged
        If PreloadHelmet.Checked Then
            Helmetwarning.Visible = False
            If Flipper.SelectedIndex = 0 Then
                Vizhelmload.Visible = False
                HomHelmLoad.Visible = False
                HhelmetPL.Visible = False
                VhelmetPL.Visible = True
                ' The from-file flag is cleared before the list handler is called directly with
                ' Nothing for sender and e, so that handler must not use its arguments; it applies
                ' the list's current selection without waiting for a user change.
                CreatorVfromfile = False
                VhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            ElseIf Flipper.SelectedIndex = 1 Then
                Vizhelmload.Visible = False
                HomHelmLoad.Visible = False
                HhelmetPL.Visible = True
                VhelmetPL.Visible = False
                CreatorHfromfile = False
                HhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            Else
                Vizhelmload.Visible = False
                HomHelmLoad.Visible = False
                HhelmetPL.Visible = True
                VhelmetPL.Visible = True
                CreatorVfromfile = False
                CreatorHfromfile = False
                ' Both handlers run here, V before H, so both sides pick up their preloaded helmet
                ' in one toggle.
                VhelmetPL_SelectedIndexChanged(Nothing, Nothing)
                HhelmetPL_SelectedIndexChanged(Nothing, Nothing)
            End If
        Else
            ' Unchecking only changes visibility and the warning; the Creator flags and any helmet
            ' already applied are left as they are.
            Helmetwarning.Visible = True
            If Flipper.SelectedIndex = 2 Then
                Vizhelmload.Visible = True
                HomHelmLoad.Visible = True
                HhelmetPL.Visible = False
                VhelmetPL.Visible = False

            ElseIf Flipper.SelectedIndex = 1 Then
                Vizhelmload.Visible = False
                HomHelmLoad.Visible = True
                HhelmetPL.Visible = False
                VhelmetPL.Visible = False

            Else
                Vizhelmload.Visible = True
                HomHelmLoad.Visible = False
                HhelmetPL.Visible = False
                VhelmetPL.Visible = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty or non-numeric text makes the channel 0 but leaves the box text unchanged, so the
    ''' swatch can show black while odd text stays visible.
    ''' </summary>
    Private Sub accentR_TextChanged(sender As Object, e As EventArgs) Handles accentR.TextChanged
        If accentR.Text = "" OrElse Not IsNumeric(accentR.Text) Then
            namebackaccentR = 0
        Else
            ' Writing the clamped value back into Text raises TextChanged again, and that nested
            ' run stores the value. For example, typing 300 sets Text to "255", the nested call
            ' stores 255, and the outer call then reads "255" again. Input of -5 is rewritten to
            ' "0" in the same way.
            If Val(accentR.Text) > 255 Then accentR.Text = 255
            If Val(accentR.Text) < 0 Then accentR.Text = 0
            ' Text is assigned to the field through implicit conversion, so this relies on the
            ' loose typing that also lets the lines above assign an Integer to Text.
            namebackaccentR = accentR.Text
        End If
        ' Only the red channel is checked here; the green and blue fields come from elsewhere and
        ' must already be in range, or FromArgb throws.
        Accent.BackColor = Color.FromArgb(namebackaccentR, namebackaccentG, namebackaccentB)
        Accent.Refresh()
        ' The starters swatch copies the color just built, so it tracks every red change.
        accentSTARTERS.BackColor = Accent.BackColor
    End Sub

    ''' <summary>
    ''' Cleardepth runs before the list is rebuilt, and the label takes roadplayer's colors to mark
    ''' it as the slot being edited.
    ''' </summary>
    Private Sub QBstarter1_DoubleClick(sender As Object, e As EventArgs) Handles QBstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "QB"
        editNAME1.Items.Clear()
        ' strmore is reused by every entry and reset in each branch, so a mobile flag cannot carry
        ' over from one QB to the next.
        Dim strmore As String = ""

        ' The current roster names are captured in orig1 to orig4 and later compared with the
        ' label text to find the current starter.
        Dim orig1 As String = QB1name.Text
        Dim orig2 As String = QB2name.Text
        Dim orig3 As String = QB3name.Text
        Dim orig4 As String = QB4name.Text
        QBstarter1.ForeColor = roadplayer.ForeColor
        QBstarter1.BackColor = roadplayer.BackColor

        ' Names of length 0 or 1 are skipped, so a blank roster slot adds no entry.
        If QB1name.Text.Length > 1 Then
            If QB1mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            ' Entry format is name [pass-Aud, run] with (M) appended inside the bracket when
            ' mobile. For example, name Smith with items A, B, C and mob checked gives "Smith
            ' [A-B, C(M)]".
            editNAME1.Items.Add(QB1name.Text & " [" & QB1pass.SelectedItem & "-" & QB1Aud.SelectedItem & ", " & QB1run.SelectedItem & strmore & "]")
        End If
        If QB2name.Text.Length > 1 Then
            If QB2mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            editNAME1.Items.Add(QB2name.Text & " [" & QB2pass.SelectedItem & "-" & QB2Aud.SelectedItem & ", " & QB2run.SelectedItem & strmore & "]")
        End If
        If QB3name.Text.Length > 1 Then
            If QB3mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            editNAME1.Items.Add(QB3name.Text & " [" & QB3pass.SelectedItem & "-" & QB3Aud.SelectedItem & ", " & QB3run.SelectedItem & strmore & "]")
        End If
        If QB4name.Text.Length > 1 Then
            If QB4mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            editNAME1.Items.Add(QB4name.Text & " [" & QB4pass.SelectedItem & "-" & QB4Aud.SelectedItem & ", " & QB4run.SelectedItem & strmore & "]")
        End If
        ' The first matching roster name wins, so if two QBs share a name the lower slot is
        ' selected. The string is rebuilt exactly as it was added so SelectedItem matches by
        ' equality.
        If QBstarter1.Text = orig1 Then

            If QB1mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            editNAME1.SelectedItem = QB1name.Text & " [" & QB1pass.SelectedItem & "-" & QB1Aud.SelectedItem & ", " & QB1run.SelectedItem & strmore & "]"

        ElseIf QBstarter1.Text = orig2 Then
            If QB2mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            editNAME1.SelectedItem = QB2name.Text & " [" & QB2pass.SelectedItem & "-" & QB2Aud.SelectedItem & ", " & QB2run.SelectedItem & strmore & "]"
        ElseIf QBstarter1.Text = orig3 Then
            If QB3mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            editNAME1.SelectedItem = QB3name.Text & " [" & QB3pass.SelectedItem & "-" & QB3Aud.SelectedItem & ", " & QB3run.SelectedItem & strmore & "]"

        ElseIf QBstarter1.Text = orig4 Then
            If QB4mob.Checked Then
                strmore = "(M)"
            Else
                strmore = ""
            End If
            editNAME1.SelectedItem = QB4name.Text & " [" & QB4pass.SelectedItem & "-" & QB4Aud.SelectedItem & ", " & QB4run.SelectedItem & strmore & "]"
        Else
            ' The fallback to the first entry is guarded because all four names may have been too
            ' short to add, leaving the list empty.
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedIndex = 0

            End If

        End If
        ' A match on a name that was never added, such as a one-letter name, leaves nothing
        ' selected; this final check then falls back to the first entry.
        If editNAME1.SelectedIndex < 0 AndAlso editNAME1.Items.Count > 0 Then editNAME1.SelectedIndex = 0
        editNAME1.Visible = True
        editPOS1.Visible = True

    End Sub

    ''' <summary>
    ''' Both pickers get identical lists drawn from five RB and eight WR roster slots, so a WR can
    ''' be chosen as either back.
    ''' </summary>
    Private Sub Label143_DoubleClick(sender As Object, e As EventArgs) Handles RBstarter1.DoubleClick
        Cleardepth()
        editPOS1.Text = "RB A"
        editPOS2.Text = "RB B"
        editNAME1.Items.Clear()
        editNAME2.Items.Clear()
        Dim orig1 As String = RB1name.Text
        Dim orig2 As String = RB2name.Text
        Dim orig3 As String = RB3name.Text
        Dim orig4 As String = RB4name.Text
        Dim orig5 As String = RB5name.Text
        ' origA through origH hold the WR names, in the same order as WR1 through WR8.
        Dim origA As String = WR1name.Text
        Dim origB As String = WR2name.Text
        Dim origC As String = WR3name.Text
        Dim origD As String = WR4name.Text
        Dim origE As String = WR5name.Text
        Dim origF As String = WR6name.Text
        Dim origG As String = WR7name.Text
        Dim origH As String = WR8name.Text
        RBstarter1.ForeColor = roadplayer.ForeColor
        RBstarter1.BackColor = roadplayer.BackColor
        RBstarter2.ForeColor = roadplayer.ForeColor
        RBstarter2.BackColor = roadplayer.BackColor
        If RB1name.Text.Length > 1 Then
            editNAME1.Items.Add(RB1name.Text & " [" & RB1run.SelectedItem & "]")
            editNAME2.Items.Add(RB1name.Text & " [" & RB1run.SelectedItem & "]")
        End If
        If RB2name.Text.Length > 1 Then
            editNAME1.Items.Add(RB2name.Text & " [" & RB2run.SelectedItem & "]")
            editNAME2.Items.Add(RB2name.Text & " [" & RB2run.SelectedItem & "]")
        End If
        If RB3name.Text.Length > 1 Then
            editNAME1.Items.Add(RB3name.Text & " [" & RB3run.SelectedItem & "]")
            editNAME2.Items.Add(RB3name.Text & " [" & RB3run.SelectedItem & "]")
        End If
        If RB4name.Text.Length > 1 Then
            editNAME1.Items.Add(RB4name.Text & " [" & RB4run.SelectedItem & "]")
            editNAME2.Items.Add(RB4name.Text & " [" & RB4run.SelectedItem & "]")
        End If
        If RB5name.Text.Length > 1 Then
            editNAME1.Items.Add(RB5name.Text & " [" & RB5run.SelectedItem & "]")
            editNAME2.Items.Add(RB5name.Text & " [" & RB5run.SelectedItem & "]")
        End If


        If WR1name.Text.Length > 1 Then
            ' WR entries end in " WR" inside the bracket, so an RB and a WR with the same name and
            ' run value still give different strings and match separately.
            editNAME1.Items.Add(WR1name.Text & " [" & WR1run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR1name.Text & " [" & WR1run.SelectedItem & " WR]")
        End If
        If WR2name.Text.Length > 1 Then
            editNAME1.Items.Add(WR2name.Text & " [" & WR2run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR2name.Text & " [" & WR2run.SelectedItem & " WR]")
        End If
        If WR3name.Text.Length > 1 Then
            editNAME1.Items.Add(WR3name.Text & " [" & WR3run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR3name.Text & " [" & WR3run.SelectedItem & " WR]")
        End If
        If WR4name.Text.Length > 1 Then
            editNAME1.Items.Add(WR4name.Text & " [" & WR4run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR4name.Text & " [" & WR4run.SelectedItem & " WR]")
        End If

        If WR5name.Text.Length > 1 Then
            editNAME1.Items.Add(WR5name.Text & " [" & WR5run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR5name.Text & " [" & WR5run.SelectedItem & " WR]")
        End If


        If WR6name.Text.Length > 1 Then
            editNAME1.Items.Add(WR6name.Text & " [" & WR6run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR6name.Text & " [" & WR6run.SelectedItem & " WR]")
        End If

        If WR7name.Text.Length > 1 Then
            editNAME1.Items.Add(WR7name.Text & " [" & WR7run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR7name.Text & " [" & WR7run.SelectedItem & " WR]")
        End If

        If WR8name.Text.Length > 1 Then
            editNAME1.Items.Add(WR8name.Text & " [" & WR8run.SelectedItem & " WR]")
            editNAME2.Items.Add(WR8name.Text & " [" & WR8run.SelectedItem & " WR]")

        End If
        ' "(none)" is always added last, so both lists have at least one entry and the Count
        ' checks below are always true.
        editNAME1.Items.Add("(none)")
        editNAME2.Items.Add("(none)")

        ' Each picker is matched on its own, RB slots first and then WR, so the same player can
        ' end up selected in both pickers.
        If RBstarter1.Text = orig1 Then
            editNAME1.SelectedItem = RB1name.Text & " [" & RB1run.SelectedItem & "]"
        ElseIf RBstarter1.Text = orig2 Then
            editNAME1.SelectedItem = RB2name.Text & " [" & RB2run.SelectedItem & "]"
        ElseIf RBstarter1.Text = orig3 Then
            editNAME1.SelectedItem = RB3name.Text & " [" & RB3run.SelectedItem & "]"
        ElseIf RBstarter1.Text = orig4 Then
            editNAME1.SelectedItem = RB4name.Text & " [" & RB4run.SelectedItem & "]"
        ElseIf RBstarter1.Text = orig5 Then
            editNAME1.SelectedItem = RB5name.Text & " [" & RB5run.SelectedItem & "]"
        ElseIf RBstarter1.Text = origA Then
            editNAME1.SelectedItem = WR1name.Text & " [" & WR1run.SelectedItem & " WR]"
        ElseIf RBstarter1.Text = origB Then
            editNAME1.SelectedItem = WR2name.Text & " [" & WR2run.SelectedItem & " WR]"
        ElseIf RBstarter1.Text = origC Then
            editNAME1.SelectedItem = WR3name.Text & " [" & WR3run.SelectedItem & " WR]"
        ElseIf RBstarter1.Text = origD Then
            editNAME1.SelectedItem = WR4name.Text & " [" & WR4run.SelectedItem & " WR]"
        ElseIf RBstarter1.Text = origE Then
            editNAME1.SelectedItem = WR5name.Text & " [" & WR5run.SelectedItem & " WR]"
        ElseIf RBstarter1.Text = origF Then
            editNAME1.SelectedItem = WR6name.Text & " [" & WR6run.SelectedItem & " WR]"
        ElseIf RBstarter1.Text = origG Then
            editNAME1.SelectedItem = WR7name.Text & " [" & WR7run.SelectedItem & " WR]"
        ElseIf RBstarter1.Text = origH Then
            editNAME1.SelectedItem = WR8name.Text & " [" & WR8run.SelectedItem & " WR]"
        Else
            ' A label matching no roster name selects "(none)" and leaves that slot empty rather
            ' than picking the first player.
            If editNAME1.Items.Count > 0 Then
                editNAME1.SelectedItem = "(none)"

            End If

        End If
        ' The second picker repeats the first picker's matching against RBstarter2, with the same
        ' order and the same first-match rule.
        If RBstarter2.Text = orig1 Then
            editNAME2.SelectedItem = RB1name.Text & " [" & RB1run.SelectedItem & "]"
        ElseIf RBstarter2.Text = orig2 Then
            editNAME2.SelectedItem = RB2name.Text & " [" & RB2run.SelectedItem & "]"
        ElseIf RBstarter2.Text = orig3 Then
            editNAME2.SelectedItem = RB3name.Text & " [" & RB3run.SelectedItem & "]"
        ElseIf RBstarter2.Text = orig4 Then
            editNAME2.SelectedItem = RB4name.Text & " [" & RB4run.SelectedItem & "]"
        ElseIf RBstarter2.Text = orig5 Then
            editNAME2.SelectedItem = RB5name.Text & " [" & RB5run.SelectedItem & "]"
        ElseIf RBstarter2.Text = origA Then
            editNAME2.SelectedItem = WR1name.Text & " [" & WR1run.SelectedItem & " WR]"
        ElseIf RBstarter2.Text = origB Then
            editNAME2.SelectedItem = WR2name.Text & " [" & WR2run.SelectedItem & " WR]"
        ElseIf RBstarter2.Text = origC Then
            editNAME2.SelectedItem = WR3name.Text & " [" & WR3run.SelectedItem & " WR]"
        ElseIf RBstarter2.Text = origD Then
            editNAME2.SelectedItem = WR4name.Text & " [" & WR4run.SelectedItem & " WR]"
        ElseIf RBstarter2.Text = origE Then
            editNAME2.SelectedItem = WR5name.Text & " [" & WR5run.SelectedItem & " WR]"
        ElseIf RBstarter2.Text = origF Then
            editNAME2.SelectedItem = WR6name.Text & " [" & WR6run.SelectedItem & " WR]"
        ElseIf RBstarter2.Text = origG Then
            editNAME2.SelectedItem = WR7name.Text & " [" & WR7run.SelectedItem & " WR]"
        ElseIf RBstarter2.Text = origH Then
            editNAME2.SelectedItem = WR8name.Text & " [" & WR8run.SelectedItem & " WR]"

        Else
            If editNAME2.Items.Count > 0 Then
                editNAME2.SelectedItem = "(none)"

            End If

        End If
        ' This covers a label that matched a name whose entry was skipped. For example, if
        ' RBstarter2 shows "" and RB3name is also "", orig3 matches, " [x]" is not in the list,
        ' nothing is selected, and "(none)" is chosen here.
        If editNAME1.SelectedIndex < 0 Then editNAME1.SelectedItem = "(none)"
        If editNAME2.SelectedIndex < 0 Then editNAME2.SelectedItem = "(none)"
        editNAME1.Visible = True
        editPOS1.Visible = True
        editNAME2.Visible = True
        editPOS2.Visible = True
    End Sub

End Class
