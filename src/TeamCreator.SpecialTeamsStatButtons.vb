' Generates random special-teams and offensive-line data for the team form and writes it into
' per-slot controls, touching only slots whose check box is ticked. Each generator routine stores
' its results in shared create fields, and the click handlers copy those fields into one slot's
' controls straight after the call, before the next slot's call overwrites them. Label112 ticks or
' clears the nine special-teams boxes together. The tackle-box handlers re-run each defensive
' slot's TFL, sack and interception handlers when tackles are entered for a season length under 9,
' and OLnamesandstats runs name generation and then stat generation.
Partial Public Class TeamCreator
    Inherits Form

    ''' <summary>
    ''' Fills each ticked returner slot (four) and then each ticked kicker slot (five), calling the
    ''' matching generator once per slot, so every slot gets its own draw. Unticked slots keep
    ''' whatever text they already had.
    ''' </summary>
    Private Sub Sstats_Click(sender As Object, e As EventArgs) Handles Sstats.Click
        If KRcheck1.Checked = True Then
            KRstatcreate()
            ' A zero count shows as an empty box rather than "0", and the yards box is cleared
            ' with it, so a slot never shows yards without a count. Numbers reach Text through
            ' Visual Basic's implicit conversion to string.
            If createPR <> 0 Then
                KR1pr.Text = createPR
                KR1pryds.Text = createPRYDS
            Else
                KR1pr.Text = ""
                KR1pryds.Text = ""
            End If
            ' The two pairs are judged separately, so a slot can have one pair filled and the
            ' other blank.
            If createKR <> 0 Then
                KR1kr.Text = createKR
                KR1kryds.Text = createKRYDS
            Else
                KR1kr.Text = ""
                KR1kryds.Text = ""
            End If
            ' Experience is written whether or not the pairs above were blanked, so a zero here
            ' appears as "0".
            KR1exp.Text = createEXP
        End If
        ' Slot 2 calls the generator again, replacing every create field that slot 1 just copied.
        If KRcheck2.Checked = True Then
            KRstatcreate()
            If createPR <> 0 Then
                KR2pr.Text = createPR
                KR2pryds.Text = createPRYDS
            Else
                KR2pr.Text = ""
                KR2pryds.Text = ""
            End If
            If createKR <> 0 Then
                KR2kr.Text = createKR
                KR2kryds.Text = createKRYDS
            Else
                KR2kr.Text = ""
                KR2kryds.Text = ""
            End If
            KR2exp.Text = createEXP
        End If
        If KRcheck3.Checked = True Then
            KRstatcreate()
            If createPR <> 0 Then
                KR3pr.Text = createPR
                KR3pryds.Text = createPRYDS
            Else
                KR3pr.Text = ""
                KR3pryds.Text = ""
            End If
            If createKR <> 0 Then
                KR3kr.Text = createKR
                KR3kryds.Text = createKRYDS
            Else
                KR3kr.Text = ""
                KR3kryds.Text = ""
            End If
            KR3exp.Text = createEXP
        End If
        If KRcheck4.Checked = True Then
            KRstatcreate()
            If createPR <> 0 Then
                KR4pr.Text = createPR
                KR4pryds.Text = createPRYDS
            Else
                KR4pr.Text = ""
                KR4pryds.Text = ""
            End If
            If createKR <> 0 Then
                KR4kr.Text = createKR
                KR4kryds.Text = createKRYDS
            Else
                KR4kr.Text = ""
                KR4kryds.Text = ""
            End If
            KR4exp.Text = createEXP
        End If
        ' Kicker slots give the shared create fields other meanings: createCAR and createCARYDS
        ' fill the p pair, and createATT through createSACK fill the short, middle and long
        ' attempt and made boxes.
        If Kcheck1.Checked = True Then
            Kstatcreate()
            If createCAR <> 0 Then
                K1p.Text = createCAR
                K1pyds.Text = createCARYDS
            Else
                K1p.Text = ""
                K1pyds.Text = ""
            End If
            ' All seven field-goal boxes depend on createTD alone. When createTD is 0, all seven
            ' are blanked together, even if the attempt and made values were nonzero.
            If createTD <> 0 Then
                K1shatt.Text = createATT
                K1shmade.Text = createCOM
                K1midatt.Text = createREC
                K1midmade.Text = createRECYDS
                K1lgatt.Text = createINTER
                K1lgmade.Text = createSACK
                K1lg.Text = createTD
            Else
                K1shatt.Text = ""
                K1shmade.Text = ""
                K1midatt.Text = ""
                K1midmade.Text = ""
                K1lgatt.Text = ""
                K1lgmade.Text = ""
                K1lg.Text = ""
            End If
            ' The tb box and experience are copied unconditionally, outside both zero checks.
            K1tb.Text = createTKL
            K1exp.Text = createEXP
        End If
        If Kcheck2.Checked = True Then
            Kstatcreate()
            If createCAR <> 0 Then
                K2p.Text = createCAR
                K2pyds.Text = createCARYDS
            Else
                K2p.Text = ""
                K2pyds.Text = ""
            End If
            If createTD <> 0 Then
                K2shatt.Text = createATT
                K2shmade.Text = createCOM
                K2midatt.Text = createREC
                K2midmade.Text = createRECYDS
                K2lgatt.Text = createINTER
                K2lgmade.Text = createSACK
                K2lg.Text = createTD
            Else
                K2shatt.Text = ""
                K2shmade.Text = ""
                K2midatt.Text = ""
                K2midmade.Text = ""
                K2lgatt.Text = ""
                K2lgmade.Text = ""
                K2lg.Text = ""
            End If
            K2tb.Text = createTKL
            K2exp.Text = createEXP
        End If
        If Kcheck3.Checked = True Then
            Kstatcreate()
            If createCAR <> 0 Then
                K3p.Text = createCAR
                K3pyds.Text = createCARYDS
            Else
                K3p.Text = ""
                K3pyds.Text = ""
            End If
            If createTD <> 0 Then
                K3shatt.Text = createATT
                K3shmade.Text = createCOM
                K3midatt.Text = createREC
                K3midmade.Text = createRECYDS
                K3lgatt.Text = createINTER
                K3lgmade.Text = createSACK
                K3lg.Text = createTD
            Else
                K3shatt.Text = ""
                K3shmade.Text = ""
                K3midatt.Text = ""
                K3midmade.Text = ""
                K3lgatt.Text = ""
                K3lgmade.Text = ""
                K3lg.Text = ""
            End If
            K3tb.Text = createTKL
            K3exp.Text = createEXP
        End If
        If Kcheck4.Checked = True Then
            Kstatcreate()
            If createCAR <> 0 Then
                K4p.Text = createCAR
                K4pyds.Text = createCARYDS
            Else
                K4p.Text = ""
                K4pyds.Text = ""
            End If
            If createTD <> 0 Then
                K4shatt.Text = createATT
                K4shmade.Text = createCOM
                K4midatt.Text = createREC
                K4midmade.Text = createRECYDS
                K4lgatt.Text = createINTER
                K4lgmade.Text = createSACK
                K4lg.Text = createTD
            Else
                K4shatt.Text = ""
                K4shmade.Text = ""
                K4midatt.Text = ""
                K4midmade.Text = ""
                K4lgatt.Text = ""
                K4lgmade.Text = ""
                K4lg.Text = ""
            End If
            K4tb.Text = createTKL
            K4exp.Text = createEXP
        End If
        ' The fifth kicker slot has no returner counterpart; otherwise it matches the four blocks
        ' before it.
        If Kcheck5.Checked = True Then
            Kstatcreate()
            If createCAR <> 0 Then
                K5p.Text = createCAR
                K5pyds.Text = createCARYDS
            Else
                K5p.Text = ""
                K5pyds.Text = ""
            End If
            If createTD <> 0 Then
                K5shatt.Text = createATT
                K5shmade.Text = createCOM
                K5midatt.Text = createREC
                K5midmade.Text = createRECYDS
                K5lgatt.Text = createINTER
                K5lgmade.Text = createSACK
                K5lg.Text = createTD
            Else
                K5shatt.Text = ""
                K5shmade.Text = ""
                K5midatt.Text = ""
                K5midmade.Text = ""
                K5lgatt.Text = ""
                K5lgmade.Text = ""
                K5lg.Text = ""
            End If
            K5tb.Text = createTKL
            K5exp.Text = createEXP
        End If

    End Sub

    ''' <summary>
    ''' The next state comes from Screatechecked, not from the boxes themselves. For example, if
    ''' every box was ticked by hand while the flag is still False, the first click ticks them all
    ''' again and only the second click clears them.
    ''' </summary>
    Private Sub Label112_Click(sender As Object, e As EventArgs) Handles Label112.Click
        If Screatechecked = False Then
            Screatechecked = True
            Kcheck1.Checked = True
            Kcheck2.Checked = True
            Kcheck3.Checked = True
            Kcheck4.Checked = True
            KRcheck1.Checked = True
            KRcheck2.Checked = True
            KRcheck3.Checked = True
            KRcheck4.Checked = True
            Kcheck5.Checked = True
        Else
            Screatechecked = False
            Kcheck1.Checked = False
            Kcheck2.Checked = False
            Kcheck3.Checked = False
            Kcheck4.Checked = False
            KRcheck1.Checked = False
            KRcheck2.Checked = False
            KRcheck3.Checked = False
            KRcheck4.Checked = False
            Kcheck5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps the slot's TFL, sack and interception boxes in step with the tackle count by calling
    ''' their handlers directly. Those handlers receive Nothing for sender and e, so they must work
    ''' from the controls alone. Because And is used rather than AndAlso, both tests are evaluated
    ''' on every change, including when the box is emptied.
    ''' </summary>
    Private Sub DB1tkl_TextChanged(sender As Object, e As EventArgs) Handles DB1tkl.TextChanged
        ' SelectedItem is compared with 9 numerically: a selected length of 8 triggers
        ' recomputation, while 9 or more leaves the other three boxes as they are.
        If DB1tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DB1tfl_TextChanged(Nothing, Nothing)
            DB1SK_TextChanged(Nothing, Nothing)
            DB1INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same chaining for LB slot 1. Each handler reaches only its own slot's three boxes, so one
    ''' slot's edit never changes another slot.
    ''' </summary>
    Private Sub LB1tkl_TextChanged(sender As Object, e As EventArgs) Handles LB1tkl.TextChanged
        If LB1tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            LB1tfl_TextChanged(Nothing, Nothing)
            LB1SK_TextChanged(Nothing, Nothing)
            LB1INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' DL slot 1 follows the same rule; the DB, LB and DL handlers repeat it for slots 2 to 6
    ''' below.
    ''' </summary>
    Private Sub DL1tkl_TextChanged(sender As Object, e As EventArgs) Handles DL1tkl.TextChanged
        If DL1tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DL1tfl_TextChanged(Nothing, Nothing)
            DL1SK_TextChanged(Nothing, Nothing)
            DL1INT_TextChanged(Nothing, Nothing)
        End If
    End Sub
    Private Sub DB2tkl_TextChanged(sender As Object, e As EventArgs) Handles DB2tkl.TextChanged
        If DB2tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DB2tfl_TextChanged(Nothing, Nothing)
            DB2SK_TextChanged(Nothing, Nothing)
            DB2INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub LB2tkl_TextChanged(sender As Object, e As EventArgs) Handles LB2tkl.TextChanged
        If LB2tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            LB2tfl_TextChanged(Nothing, Nothing)
            LB2SK_TextChanged(Nothing, Nothing)
            LB2INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Visual Basic names are case-insensitive, so the DL2TKL spelling here refers to the same kind
    ''' of tackle box as the other slots.
    ''' </summary>
    Private Sub DL2tkl_TextChanged(sender As Object, e As EventArgs) Handles DL2TKL.TextChanged
        If DL2TKL.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DL2tfl_TextChanged(Nothing, Nothing)
            DL2SK_TextChanged(Nothing, Nothing)
            DL2INT_TextChanged(Nothing, Nothing)
        End If
    End Sub
    Private Sub DB3tkl_TextChanged(sender As Object, e As EventArgs) Handles DB3tkl.TextChanged
        If DB3tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DB3tfl_TextChanged(Nothing, Nothing)
            DB3SK_TextChanged(Nothing, Nothing)
            DB3INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub LB3tkl_TextChanged(sender As Object, e As EventArgs) Handles LB3tkl.TextChanged
        If LB3tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            LB3tfl_TextChanged(Nothing, Nothing)
            LB3SK_TextChanged(Nothing, Nothing)
            LB3INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub DL3tkl_TextChanged(sender As Object, e As EventArgs) Handles DL3tkl.TextChanged
        If DL3tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DL3tfl_TextChanged(Nothing, Nothing)
            DL3SK_TextChanged(Nothing, Nothing)
            DL3INT_TextChanged(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Slot 4 handlers, unchanged in logic from the slots above.
    ''' </summary>
    Private Sub DB4tkl_TextChanged(sender As Object, e As EventArgs) Handles DB4tkl.TextChanged
        If DB4tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DB4tfl_TextChanged(Nothing, Nothing)
            DB4SK_TextChanged(Nothing, Nothing)
            DB4INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub LB4tkl_TextChanged(sender As Object, e As EventArgs) Handles LB4tkl.TextChanged
        If LB4tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            LB4tfl_TextChanged(Nothing, Nothing)
            LB4SK_TextChanged(Nothing, Nothing)
            LB4INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub DL4tkl_TextChanged(sender As Object, e As EventArgs) Handles DL4tkl.TextChanged
        If DL4tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DL4tfl_TextChanged(Nothing, Nothing)
            DL4SK_TextChanged(Nothing, Nothing)
            DL4INT_TextChanged(Nothing, Nothing)
        End If
    End Sub
    Private Sub DB5tkl_TextChanged(sender As Object, e As EventArgs) Handles DB5tkl.TextChanged
        If DB5tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DB5tfl_TextChanged(Nothing, Nothing)
            DB5SK_TextChanged(Nothing, Nothing)
            DB5INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub LB5tkl_TextChanged(sender As Object, e As EventArgs) Handles LB5tkl.TextChanged
        If LB5tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            LB5tfl_TextChanged(Nothing, Nothing)
            LB5SK_TextChanged(Nothing, Nothing)
            LB5INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub DL5tkl_TextChanged(sender As Object, e As EventArgs) Handles DL5tkl.TextChanged
        If DL5tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DL5tfl_TextChanged(Nothing, Nothing)
            DL5SK_TextChanged(Nothing, Nothing)
            DL5INT_TextChanged(Nothing, Nothing)
        End If
    End Sub
    Private Sub DB6tkl_TextChanged(sender As Object, e As EventArgs) Handles DB6tkl.TextChanged
        If DB6tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DB6tfl_TextChanged(Nothing, Nothing)
            DB6SK_TextChanged(Nothing, Nothing)
            DB6INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub LB6tkl_TextChanged(sender As Object, e As EventArgs) Handles LB6tkl.TextChanged
        If LB6tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            LB6tfl_TextChanged(Nothing, Nothing)
            LB6SK_TextChanged(Nothing, Nothing)
            LB6INT_TextChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' The last DL slot; with this handler, each of the eighteen DB, LB and DL tackle boxes chains
    ''' to its own three handlers.
    ''' </summary>
    Private Sub DL6tkl_TextChanged(sender As Object, e As EventArgs) Handles DL6tkl.TextChanged
        If DL6tkl.Text <> "" And SeasonLength.SelectedItem < 9 Then
            DL6TFL_TextChanged(Nothing, Nothing)
            DL6SK_TextChanged(Nothing, Nothing)
            DL6INT_TextChanged(Nothing, Nothing)
        End If
    End Sub


    'OL----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub OLnamesandstats_Click(sender As Object, e As EventArgs) Handles OLnamesandstats.Click
        ' Each handler checks the OL boxes itself, so an unticked slot keeps both its name and its
        ' stats. Both handlers draw from Dice, so this order decides which random draws go to
        ' names and which go to stats.
        OLnames_Click(Nothing, Nothing)
        OLstats_Click(Nothing, Nothing)
    End Sub

    Private Sub OLnames_Click(sender As Object, e As EventArgs) Handles OLnames.Click
        If OLcheck1.Checked = True Then
            ' Name parts are picked by index from firstname and lastname, with firstnameCount and LN
            ' setting the upper bounds. Both lists must hold at least as many entries as those
            ' bounds allow.
            OL1name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            ' Dice.Next(1, 51) returns 1 to 50, so only a roll of 25 adds the " Jr" suffix, a
            ' one-in-fifty (2%) chance per generated name.
            If Dice.Next(1, 51) = 25 Then
                OL1name.Text = OL1name.Text & " Jr"
            End If
        End If
        ' Slots 2 to 8 repeat this, each drawing a fresh first name, last name and suffix roll.
        If OLcheck2.Checked = True Then
            OL2name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            If Dice.Next(1, 51) = 25 Then
                OL2name.Text = OL2name.Text & " Jr"
            End If
        End If
        If OLcheck3.Checked = True Then
            OL3name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            If Dice.Next(1, 51) = 25 Then
                OL3name.Text = OL3name.Text & " Jr"
            End If
        End If
        If OLcheck4.Checked = True Then
            OL4name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            If Dice.Next(1, 51) = 25 Then
                OL4name.Text = OL4name.Text & " Jr"
            End If
        End If
        If OLcheck5.Checked = True Then
            OL5name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            If Dice.Next(1, 51) = 25 Then
                OL5name.Text = OL5name.Text & " Jr"
            End If
        End If
        If OLcheck6.Checked = True Then
            OL6name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            If Dice.Next(1, 51) = 25 Then
                OL6name.Text = OL6name.Text & " Jr"
            End If
        End If
        If OLcheck7.Checked = True Then
            OL7name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            If Dice.Next(1, 51) = 25 Then
                OL7name.Text = OL7name.Text & " Jr"
            End If
        End If
        If OLcheck8.Checked = True Then
            OL8name.Text = firstname((Dice.Next(0, firstnameCount))) & " " & lastname((Dice.Next(0, LN)))
            If Dice.Next(1, 51) = 25 Then
                OL8name.Text = OL8name.Text & " Jr"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes three values into the shared fields createTACKLE, createTFL and createEXP.
    ''' OLstats_Click uses the first two as list indexes, and both always land in 0 to 2.
    ''' </summary>
    Sub OLstatcreate()
        Dim qqq As Integer
        ' Dice.Next(1, 11) returns 1 to 10: rolls 1–2 (20%) give 0, rolls 3–4 (20%) give 2, and
        ' rolls 5–10 (60%) give 1, so the middle index is the most likely. For example, a roll of
        ' 7 falls to Case Else and gives 1.
        qqq = Dice.Next(1, 11)
        Select Case qqq
            Case 1 To 2
                createTACKLE = 0
            Case 3 To 4
                createTACKLE = 2
            Case Else
                createTACKLE = 1
        End Select
        ' The second index uses the same split from an independent roll, so run and pass values do
        ' not follow each other.
        qqq = Dice.Next(1, 11)
        Select Case qqq
            Case 1 To 2
                createTFL = 0
            Case 3 To 4
                createTFL = 2
            Case Else
                createTFL = 1
        End Select
        ' Rolls of 9 or 10 (20%) draw experience from 0 to 10, and rolls 1 to 8 draw from 0 to 4.
        ' Values 5 to 10 can therefore only come from the wider branch.
        qqq = Dice.Next(1, 11)
        If qqq > 8 Then
            createEXP = Dice.Next(0, 11)

        Else
            createEXP = Dice.Next(0, 5)

        End If
    End Sub

    ''' <summary>
    ''' For each ticked OL slot, this generates once and then sets the run list, the pass list and
    ''' the experience box. Because SelectedIndex can be set to 2, each run and pass list must hold
    ''' at least three items, or the assignment throws.
    ''' </summary>
    Private Sub OLstats_Click(sender As Object, e As EventArgs) Handles OLstats.Click
        If OLcheck1.Checked = True Then
            OLstatcreate()
            OL1run.SelectedIndex = createTACKLE
            OL1pass.SelectedIndex = createTFL
            OL1exp.Text = createEXP
        End If
        If OLcheck2.Checked = True Then
            OLstatcreate()
            OL2run.SelectedIndex = createTACKLE
            OL2pass.SelectedIndex = createTFL
            OL2exp.Text = createEXP
        End If
        If OLcheck3.Checked = True Then
            OLstatcreate()
            OL3run.SelectedIndex = createTACKLE
            OL3pass.SelectedIndex = createTFL
            OL3exp.Text = createEXP
        End If
        If OLcheck4.Checked = True Then
            OLstatcreate()
            OL4run.SelectedIndex = createTACKLE
            OL4pass.SelectedIndex = createTFL
            OL4exp.Text = createEXP
        End If
        If OLcheck5.Checked = True Then
            OLstatcreate()
            OL5run.SelectedIndex = createTACKLE
            OL5pass.SelectedIndex = createTFL
            OL5exp.Text = createEXP
        End If
        If OLcheck6.Checked = True Then
            OLstatcreate()
            OL6run.SelectedIndex = createTACKLE
            OL6pass.SelectedIndex = createTFL
            OL6exp.Text = createEXP
        End If
        If OLcheck7.Checked = True Then
            OLstatcreate()
            OL7run.SelectedIndex = createTACKLE
            OL7pass.SelectedIndex = createTFL
            OL7exp.Text = createEXP
        End If
        ' The eighth and last OL slot; like the others, it reads the create fields before any
        ' later call could replace them.
        If OLcheck8.Checked = True Then
            OLstatcreate()
            OL8run.SelectedIndex = createTACKLE
            OL8pass.SelectedIndex = createTFL
            OL8exp.Text = createEXP
        End If
    End Sub
End Class
