Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks a holder for the field goal and writes the name to Holder. Preference order: kickers
    ''' matching slot 416, then any healthy kicker, then quarterbacks not matching slot 410, then
    ''' any healthy quarterback, then receivers. A candidate is never the name chosen in FGchooser.
    ''' </summary>
    Public Sub FindHolder()

        ' The vraw branch and the hraw branch use the same slots and order, so any change to one
        ' must be copied to the other.
        If vposssb.Visible = True Then
            ' Kicker slots are 9 apart: 223, 232, 241, 250 and 259. Length > 1 skips empty slots
            ' and one-character entries. And is not short-circuit, so every operand is evaluated
            ' even when the player is injured.
            If vK1injured = False And vraw(223).Length > 1 And vraw(223) <> FGchooser.SelectedItem And vraw(223) = vraw(416) Then
                ' The first tier accepts a kicker only if the slot's text equals vraw(416). Slots
                ' are tried from 223 up to 259, so the lowest matching slot wins. Example: if
                ' vraw(241) equals vraw(416), K3 is healthy and K3 is not the FGchooser selection,
                ' then Holder becomes vraw(241) even when K1 at 223 is healthy. Every entry named
                ' in this chain must be a String rather than Nothing, because .Length is read on
                ' it.
                Holder = vraw(223)
            ElseIf vK2injured = False And vraw(232).Length > 1 And vraw(232) <> FGchooser.SelectedItem And vraw(232) = vraw(416) Then
                Holder = vraw(232)
            ElseIf vK3injured = False And vraw(241).Length > 1 And vraw(241) <> FGchooser.SelectedItem And vraw(241) = vraw(416) Then
                Holder = vraw(241)
            ElseIf vK4injured = False And vraw(250).Length > 1 And vraw(250) <> FGchooser.SelectedItem And vraw(250) = vraw(416) Then
                Holder = vraw(250)
            ElseIf vK5injured = False And vraw(259).Length > 1 And vraw(259) <> FGchooser.SelectedItem And vraw(259) = vraw(416) Then
                Holder = vraw(259)
            ElseIf vK1injured = False And vraw(223).Length > 1 And vraw(223) <> FGchooser.SelectedItem Then
                ' This is the second kicker tier, reached when no healthy kicker both matches
                ' vraw(416) and differs from the FGchooser selection. Example: if the kicker
                ' matching 416 is the one chosen to kick, the chain drops here and the first
                ' healthy, non-chosen kicker from 223 upward is picked.
                Holder = vraw(223)
            ElseIf vK2injured = False And vraw(232).Length > 1 And vraw(232) <> FGchooser.SelectedItem Then
                Holder = vraw(232)
            ElseIf vK3injured = False And vraw(241).Length > 1 And vraw(241) <> FGchooser.SelectedItem Then
                Holder = vraw(241)
            ElseIf vK4injured = False And vraw(250).Length > 1 And vraw(250) <> FGchooser.SelectedItem Then
                Holder = vraw(250)
            ElseIf vK5injured = False And vraw(259).Length > 1 And vraw(259) <> FGchooser.SelectedItem Then
                Holder = vraw(259)
            ElseIf vQB4injured = False And vraw(52).Length > 1 And vraw(52) <> FGchooser.SelectedItem And vraw(52) <> vraw(410) Then
                ' Quarterback slots are 8 apart and are tried from the highest (52) down to the
                ' lowest (28), the reverse of the kicker order. A quarterback whose text equals
                ' vraw(410) is passed over only in this tier. Example: if QB4 is injured and
                ' vraw(44) equals vraw(410), the chain moves on and takes vraw(36) if QB2 is
                ' healthy.
                Holder = vraw(52)
            ElseIf vQB3injured = False And vraw(44).Length > 1 And vraw(44) <> FGchooser.SelectedItem And vraw(44) <> vraw(410) Then
                Holder = vraw(44)
            ElseIf vQB2injured = False And vraw(36).Length > 1 And vraw(36) <> FGchooser.SelectedItem And vraw(36) <> vraw(410) Then
                Holder = vraw(36)
            ElseIf vQB1injured = False And vraw(28).Length > 1 And vraw(28) <> FGchooser.SelectedItem And vraw(28) <> vraw(410) Then
                Holder = vraw(28)
            ElseIf vQB4injured = False And vraw(52).Length > 1 And vraw(52) <> FGchooser.SelectedItem Then
                ' This is reached when no quarterback passed the tier above. Dropping the
                ' vraw(410) test here lets the quarterback that matches slot 410 hold, provided he
                ' is healthy and not the FGchooser selection.
                Holder = vraw(52)
            ElseIf vQB3injured = False And vraw(44).Length > 1 And vraw(44) <> FGchooser.SelectedItem Then
                Holder = vraw(44)
            ElseIf vQB2injured = False And vraw(36).Length > 1 And vraw(36) <> FGchooser.SelectedItem Then
                Holder = vraw(36)
            ElseIf vQB1injured = False And vraw(28).Length > 1 And vraw(28) <> FGchooser.SelectedItem Then
                Holder = vraw(28)
            ElseIf vWR8injured = False And vraw(192).Length > 1 And vraw(192) <> FGchooser.SelectedItem Then
                ' Receiver slots are 11 apart and are tried from 192 down to 126. No slot 410 or
                ' 416 comparison applies to receivers. The first healthy receiver that has a name
                ' longer than one character and differs from the FGchooser selection is used.
                Holder = vraw(192)
            ElseIf vWR7injured = False And vraw(181).Length > 1 And vraw(181) <> FGchooser.SelectedItem Then
                Holder = vraw(181)
            ElseIf vWR6injured = False And vraw(170).Length > 1 And vraw(170) <> FGchooser.SelectedItem Then
                Holder = vraw(170)
            ElseIf vWR5injured = False And vraw(159).Length > 1 And vraw(159) <> FGchooser.SelectedItem Then
                Holder = vraw(159)
            ElseIf vWR4injured = False And vraw(148).Length > 1 And vraw(148) <> FGchooser.SelectedItem Then
                Holder = vraw(148)
            ElseIf vWR3injured = False And vraw(137).Length > 1 And vraw(137) <> FGchooser.SelectedItem Then
                Holder = vraw(137)
            ElseIf vWR2injured = False And vraw(126).Length > 1 And vraw(126) <> FGchooser.SelectedItem Then
                Holder = vraw(126)
            Else
                ' The final fallback assigns slot 115, which is 11 below 126, with no injury,
                ' length or FGchooser test. Because every path through the If/ElseIf/Else writes
                ' Holder, the method always leaves Holder set to the text of some slot.
                Holder = vraw(115)
            End If
        Else
            ' The hraw branch runs whenever vposssb is hidden. It uses the h-prefixed injury flags
            ' with the same slot numbers and tier order as the vraw branch, and it likewise
            ' compares each candidate against vraw's counterpart slots 410 and 416 in hraw.
            If hK1injured = False And hraw(223).Length > 1 And hraw(223) <> FGchooser.SelectedItem And hraw(223) = hraw(416) Then
                Holder = hraw(223)
            ElseIf hK2injured = False And hraw(232).Length > 1 And hraw(232) <> FGchooser.SelectedItem And hraw(232) = hraw(416) Then
                Holder = hraw(232)
            ElseIf hK3injured = False And hraw(241).Length > 1 And hraw(241) <> FGchooser.SelectedItem And hraw(241) = hraw(416) Then
                Holder = hraw(241)
            ElseIf hK4injured = False And hraw(250).Length > 1 And hraw(250) <> FGchooser.SelectedItem And hraw(250) = hraw(416) Then
                Holder = hraw(250)
            ElseIf hK5injured = False And hraw(259).Length > 1 And hraw(259) <> FGchooser.SelectedItem And hraw(259) = hraw(416) Then
                Holder = hraw(259)
            ElseIf hK1injured = False And hraw(223).Length > 1 And hraw(223) <> FGchooser.SelectedItem Then
                ' This is the second kicker tier for hraw. It is reached when the kicker matching
                ' hraw(416) is injured, too short or already chosen in FGchooser.
                Holder = hraw(223)
            ElseIf hK2injured = False And hraw(232).Length > 1 And hraw(232) <> FGchooser.SelectedItem Then
                Holder = hraw(232)
            ElseIf hK3injured = False And hraw(241).Length > 1 And hraw(241) <> FGchooser.SelectedItem Then
                Holder = hraw(241)
            ElseIf hK4injured = False And hraw(250).Length > 1 And hraw(250) <> FGchooser.SelectedItem Then
                Holder = hraw(250)
            ElseIf hK5injured = False And hraw(259).Length > 1 And hraw(259) <> FGchooser.SelectedItem Then
                Holder = hraw(259)
            ElseIf hQB4injured = False And hraw(52).Length > 1 And hraw(52) <> FGchooser.SelectedItem And hraw(52) <> hraw(410) Then
                ' This is the hraw quarterback tier that excludes hraw(410). Slots run 52, 44, 36,
                ' 28, so the highest-numbered healthy quarterback is preferred.
                Holder = hraw(52)
            ElseIf hQB3injured = False And hraw(44).Length > 1 And hraw(44) <> FGchooser.SelectedItem And hraw(44) <> hraw(410) Then
                Holder = hraw(44)
            ElseIf hQB2injured = False And hraw(36).Length > 1 And hraw(36) <> FGchooser.SelectedItem And hraw(36) <> hraw(410) Then
                Holder = hraw(36)
            ElseIf hQB1injured = False And hraw(28).Length > 1 And hraw(28) <> FGchooser.SelectedItem And hraw(28) <> hraw(410) Then
                Holder = hraw(28)
            ElseIf hQB4injured = False And hraw(52).Length > 1 And hraw(52) <> FGchooser.SelectedItem Then
                ' Here the hraw(410) exclusion is lifted, just as in the vraw branch.
                Holder = hraw(52)
            ElseIf hQB3injured = False And hraw(44).Length > 1 And hraw(44) <> FGchooser.SelectedItem Then
                Holder = hraw(44)
            ElseIf hQB2injured = False And hraw(36).Length > 1 And hraw(36) <> FGchooser.SelectedItem Then
                Holder = hraw(36)
            ElseIf hQB1injured = False And hraw(28).Length > 1 And hraw(28) <> FGchooser.SelectedItem Then
                Holder = hraw(28)
            ElseIf hWR8injured = False And hraw(192).Length > 1 And hraw(192) <> FGchooser.SelectedItem Then
                ' These are the hraw receivers, tried from slot 192 down to 126 with injury,
                ' length and FGchooser tests only.
                Holder = hraw(192)
            ElseIf hWR7injured = False And hraw(181).Length > 1 And hraw(181) <> FGchooser.SelectedItem Then
                Holder = hraw(181)
            ElseIf hWR6injured = False And hraw(170).Length > 1 And hraw(170) <> FGchooser.SelectedItem Then
                Holder = hraw(170)
            ElseIf hWR5injured = False And hraw(159).Length > 1 And hraw(159) <> FGchooser.SelectedItem Then
                Holder = hraw(159)
            ElseIf hWR4injured = False And hraw(148).Length > 1 And hraw(148) <> FGchooser.SelectedItem Then
                Holder = hraw(148)
            ElseIf hWR3injured = False And hraw(137).Length > 1 And hraw(137) <> FGchooser.SelectedItem Then
                Holder = hraw(137)
            ElseIf hWR2injured = False And hraw(126).Length > 1 And hraw(126) <> FGchooser.SelectedItem Then
                Holder = hraw(126)
            Else
                ' This mirrors the vraw fallback: hraw(115) is taken unconditionally, so Holder is
                ' always written on this path too.
                Holder = hraw(115)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clicking the kick button only sets up and starts Timer3. The shown code does not compute the
    ''' kick result or call FindHolder in this handler.
    ''' </summary>
    Private Sub KickTheFG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kickTheFG.Click
        ' The kick and both fake buttons are hidden together, so no other play can be chosen while
        ' the kick plays out.
        kickTheFG.Visible = False
        puntFakeRun.Visible = False
        puntFakePass.Visible = False
        ' Windows Forms rejects an Interval of zero or less, so speeed must be positive here.
        Timer3.Interval = speeed
        ' The Timer3 tick handler relies on preFG2 being set before the first tick.
        preFG2 = True
        ' Start is called after Interval and preFG2 are set, so the first tick already sees both.
        ' With a Windows Forms timer, each tick is raised on the UI thread roughly every speeed
        ' milliseconds until the timer is stopped.
        Timer3.Start()
    End Sub
End Class
