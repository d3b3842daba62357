Imports System.Media

Partial Public Class InGame
    Inherits Form

    ''' <summary>
    ''' Picks the home ball carrier into hRBComboBox1 and a run type into Runtype, then starts the
    ''' play. Each of the fourteen candidate slots gets a weight, and a zero weight keeps that slot
    ''' out of the weighted pick. The scripted choices further down can still name a zero-weight
    ''' player directly.
    ''' </summary>
    Sub Hcpuruncoaching()
        'RUN DEFENSE

        Dim rundcall As Integer = 0
        ' RB1base to RB5base collect the weights of the five backs and RB6base the selected
        ' quarterback's. Each starts at zero, so every adjustment below is a plain sum on top of
        ' nothing.
        Dim RBbase As Integer = 0
        Dim RB1base As Integer = 0
        Dim RB2base As Integer = 0
        Dim RB3base As Integer = 0
        Dim RB4base As Integer = 0
        Dim RB5base As Integer = 0
        Dim RB6base As Integer = 0
        Dim RB7base As Integer = 0
        Dim RB8base As Integer = 0
        ' rbstotal is shared by every slot block in turn and ends as the upper bound for the
        ' weighted draw. Each slot's stored value is rbstotal as it stands just after that slot's
        ' weight is added.
        Dim rbstotal As Integer = 0
        ' Fourteen slots, indexes 0 to 13. Slots 0 to 4 are backs, slot 5 is the selected
        ' quarterback and slots 6 to 13 are receivers. Each non-zero entry holds the running total
        ' of all weights up to and including that slot. The non-zero entries therefore rise in
        ' slot order, and the last one equals rbstotal. The blocks below must fill the slots in
        ' index order, or the walk that picks a carrier stops on the wrong slot.
        Dim rbArray(13) As Integer
        ' The starting value is always replaced, since the roll below only yields 1, 2 or 3 and
        ' each has its own assignment.
        Dim playtype As String = "ratings"
        ' With the usual exclusive upper bound, Next(1, 4) yields 1, 2 or 3, so each mode comes up
        ' about a third of the time. "ratings" adds each player's rating and "carries" adds an
        ' hraw value instead. "starters" adds neither and later hands the ball out by scripted
        ' rules rather than purely by weight.
        Dim PT As Integer = Dice.Next(1, 4)
        If PT = 1 Then playtype = "starters"
        If PT = 2 Then playtype = "carries"
        If PT = 3 Then playtype = "ratings"
        ' breakaway is only read inside the "starters" branch, where it is reset before use.
        Dim breakaway As Boolean
        ' Assigned once, after all weights are built, and then read by both the keeper check and
        ' the scripted choice.
        Dim runtypedice As Integer
        ' An injured back leaves slot 0 at zero and adds nothing to rbstotal. For a healthy back
        ' the weight is built in this order: his hRBdata row, then fatigue, then the mode bonus,
        ' then the floor.
        If hRB1injured = True Then rbArray(0) = 0
        If hRB1injured = False Then
            ' Each slot block has its own row counter, so a change to one block's scan leaves the
            ' others untouched.
            Dim laa As Integer = -1
            ' laa starts at -1 and is raised before use, so rows 0 to 16 are read.
            Do Until laa = 16
                laa = laa + 1
                ' Rows 0 to 16 of hRBdata are scanned for the back's name in column 0. Every
                ' adjustment sits inside this match, the ratings bonus included. A back with no
                ' row therefore gets only fatigue and the carries bonus before the floor, and a
                ' name found on two rows is scored twice.
                If hRBdata(0, laa).Value = hraw(60) Then
                    ' CInt needs hraw(61) to hold a whole-number string. The rating is added in
                    ' full, so in "ratings" mode it usually outweighs the smaller adjustments that
                    ' follow.
                    If playtype = "ratings" Then RB1base = RB1base + CInt(hraw(61))
                    ' The yards-per-carry adjustment needs more than 3 carries in column 1 or more
                    ' than 19 yards in column 2. Example: 3 carries for 15 yards gets no
                    ' adjustment either way.
                    If CInt(hRBdata(1, laa).Value) > 3 Or CInt(hRBdata(2, laa).Value) > 19 Then
                        ' The division keeps its fraction, and CInt then rounds to the nearest
                        ' whole number, sending halves to the even neighbour. Example: 60 yards on
                        ' 8 carries is 7.5, rounds to 8 and earns +20. 52 on 8 is 6.5, rounds to 6
                        ' and earns nothing. 20 on 8 is 2.5, rounds to 2 and costs 10.
                        If CInt(hRBdata(2, laa).Value / CInt(hRBdata(1, laa).Value)) >= 7 Then
                            RB1base = RB1base + 20
                        ElseIf CInt(hRBdata(2, laa).Value / CInt(hRBdata(1, laa).Value)) <= 2 Then
                            RB1base = RB1base - 10
                        End If
                    End If
                    ' Workload penalty by carries already taken. The back named in hraw(411)
                    ' tolerates the most: penalties start above 20, 25 and 30 carries. The back
                    ' named in hraw(412) tolerates less (above 10, 15 and 20), and any other back
                    ' the least (above 5, 7 and 10). Example: at 27 carries the hraw(411) back
                    ' loses 10, while anyone else loses 20. At 12 carries the hraw(411) back loses
                    ' nothing, the hraw(412) back loses 5 and any other back loses 20.
                    If hraw(60) = hraw(411) Then
                        ' Thresholds are tested from the highest down, so only one penalty
                        ' applies. Example: 31 carries costs 20, not 20 plus 10 plus 5.
                        If CInt(hRBdata(1, laa).Value) > 30 Then
                            RB1base = RB1base - 20
                        ElseIf CInt(hRBdata(1, laa).Value) > 25 Then
                            RB1base = RB1base - 10
                        ElseIf CInt(hRBdata(1, laa).Value) > 20 Then
                            RB1base = RB1base - 5
                        End If
                    ElseIf hraw(60) = hraw(412) Then
                        If CInt(hRBdata(1, laa).Value) > 20 Then
                            RB1base = RB1base - 20
                        ElseIf CInt(hRBdata(1, laa).Value) > 15 Then
                            RB1base = RB1base - 10
                        ElseIf CInt(hRBdata(1, laa).Value) > 10 Then
                            RB1base = RB1base - 5
                        End If
                    Else
                        ' Any back named in neither hraw(411) nor hraw(412) lands here. Example: 8
                        ' carries costs him 10, and 6 carries costs 5.
                        If CInt(hRBdata(1, laa).Value) > 10 Then
                            RB1base = RB1base - 20
                        ElseIf CInt(hRBdata(1, laa).Value) > 7 Then
                            RB1base = RB1base - 10
                        ElseIf CInt(hRBdata(1, laa).Value) > 5 Then
                            RB1base = RB1base - 5
                        End If
                    End If
                End If
            Loop
            ' hRB1fatigue is added as it stands, so its sign decides whether it lifts or lowers
            ' the weight.
            RB1base = RB1base + hRB1fatigue
            ' The carries bonus is hraw(64) plus one and is applied before the floor.
            If playtype = "carries" Then RB1base = RB1base + CInt(hraw(64)) + 1
            ' The floor of 1 keeps a healthy back drawable however low his adjustments go.
            ' Example: a rating of 40, minus 20 for workload, minus 10 for yards per carry, plus a
            ' fatigue of -30 gives -20, which is stored as 1.
            If RB1base < 1 Then RB1base = 1
            ' Adding before storing makes slot 0 hold the cumulative total. Later slots build on
            ' rbstotal, so this order matters.
            rbstotal = rbstotal + RB1base
            rbArray(0) = rbstotal
        End If

        ' Second back, scored like the first, with name hraw(71), rating hraw(72), fatigue
        ' hRB2fatigue and bonus hraw(75), into slot 1.
        If hRB2injured = True Then rbArray(1) = 0
        ' With the first back injured, rbstotal is still 0 here. Slot 1 then holds only this
        ' back's own weight.
        If hRB2injured = False Then
            Dim lab As Integer = -1
            Do Until lab = 16
                lab = lab + 1
                ' Matching is by name alone, so this back's row can sit anywhere in the seventeen
                ' rows.
                If hRBdata(0, lab).Value = hraw(71) Then
                    If playtype = "ratings" Then RB2base = RB2base + CInt(hraw(72))
                    If CInt(hRBdata(1, lab).Value) > 3 Or CInt(hRBdata(2, lab).Value) > 19 Then
                        If CInt(hRBdata(2, lab).Value / CInt(hRBdata(1, lab).Value)) >= 7 Then
                            RB2base = RB2base + 20
                        ElseIf CInt(hRBdata(2, lab).Value / CInt(hRBdata(1, lab).Value)) <= 2 Then
                            RB2base = RB2base - 10
                        End If
                    End If
                    ' The workload tier depends on whether hraw(71) equals hraw(411) or hraw(412),
                    ' not on the slot. So any of the five backs can receive the most lenient
                    ' thresholds.
                    If hraw(71) = hraw(411) Then
                        If CInt(hRBdata(1, lab).Value) > 30 Then
                            RB2base = RB2base - 20
                        ElseIf CInt(hRBdata(1, lab).Value) > 25 Then
                            RB2base = RB2base - 10
                        ElseIf CInt(hRBdata(1, lab).Value) > 20 Then
                            RB2base = RB2base - 5
                        End If
                    ElseIf hraw(71) = hraw(412) Then
                        If CInt(hRBdata(1, lab).Value) > 20 Then
                            RB2base = RB2base - 20
                        ElseIf CInt(hRBdata(1, lab).Value) > 15 Then
                            RB2base = RB2base - 10
                        ElseIf CInt(hRBdata(1, lab).Value) > 10 Then
                            RB2base = RB2base - 5
                        End If
                    Else
                        If CInt(hRBdata(1, lab).Value) > 10 Then
                            RB2base = RB2base - 20
                        ElseIf CInt(hRBdata(1, lab).Value) > 7 Then
                            RB2base = RB2base - 10
                        ElseIf CInt(hRBdata(1, lab).Value) > 5 Then
                            RB2base = RB2base - 5
                        End If
                    End If
                End If
            Loop
            ' Fatigue comes after the stat adjustments and before the floor, so a large negative
            ' fatigue can push the weight down to the floor of 1.
            RB2base = RB2base + hRB2fatigue
            If playtype = "carries" Then RB2base = RB2base + CInt(hraw(75)) + 1
            If RB2base < 1 Then RB2base = 1
            ' Example: a first back worth 30 and this back worth 25 give slot 0 a total of 30 and
            ' slot 1 a total of 55. Draws 31 to 55 then pick this back.
            rbstotal = rbstotal + RB2base
            rbArray(1) = rbstotal
        End If
        ' Third back, with name hraw(82), rating hraw(83), fatigue hRB3fatigue and bonus hraw(86),
        ' into slot 2.
        If hRB3injured = True Then rbArray(2) = 0
        If hRB3injured = False Then
            Dim lac As Integer = -1
            Do Until lac = 16
                lac = lac + 1
                ' Same scan as the first back's, keyed on hraw(82).
                If hRBdata(0, lac).Value = hraw(82) Then
                    If playtype = "ratings" Then RB3base = RB3base + CInt(hraw(83))
                    If CInt(hRBdata(1, lac).Value) > 3 Or CInt(hRBdata(2, lac).Value) > 19 Then
                        If CInt(hRBdata(2, lac).Value / CInt(hRBdata(1, lac).Value)) >= 7 Then
                            RB3base = RB3base + 20
                        ElseIf CInt(hRBdata(2, lac).Value / CInt(hRBdata(1, lac).Value)) <= 2 Then
                            RB3base = RB3base - 10
                        End If
                    End If
                    ' As with the other backs, the tier comes from comparing names with hraw(411)
                    ' and hraw(412).
                    If hraw(82) = hraw(411) Then
                        If CInt(hRBdata(1, lac).Value) > 30 Then
                            RB3base = RB3base - 20
                        ElseIf CInt(hRBdata(1, lac).Value) > 25 Then
                            RB3base = RB3base - 10
                        ElseIf CInt(hRBdata(1, lac).Value) > 20 Then
                            RB3base = RB3base - 5
                        End If
                    ElseIf hraw(82) = hraw(412) Then
                        If CInt(hRBdata(1, lac).Value) > 20 Then
                            RB3base = RB3base - 20
                        ElseIf CInt(hRBdata(1, lac).Value) > 15 Then
                            RB3base = RB3base - 10
                        ElseIf CInt(hRBdata(1, lac).Value) > 10 Then
                            RB3base = RB3base - 5
                        End If
                    Else
                        If CInt(hRBdata(1, lac).Value) > 10 Then
                            RB3base = RB3base - 20
                        ElseIf CInt(hRBdata(1, lac).Value) > 7 Then
                            RB3base = RB3base - 10
                        ElseIf CInt(hRBdata(1, lac).Value) > 5 Then
                            RB3base = RB3base - 5
                        End If
                    End If
                End If
            Loop
            RB3base = RB3base + hRB3fatigue
            If playtype = "carries" Then RB3base = RB3base + CInt(hraw(86)) + 1
            If RB3base < 1 Then RB3base = 1
            ' Adding to rbstotal before storing keeps slot 2 at or above every earlier non-zero
            ' slot.
            rbstotal = rbstotal + RB3base
            rbArray(2) = rbstotal
        End If
        ' Fourth back, with name hraw(93), rating hraw(94), fatigue hRB4fatigue and bonus
        ' hraw(97), into slot 3.
        If hRB4injured = True Then rbArray(3) = 0
        If hRB4injured = False Then
            Dim lad As Integer = -1
            Do Until lad = 16
                lad = lad + 1
                ' Same scan keyed on hraw(93).
                If hRBdata(0, lad).Value = hraw(93) Then
                    If playtype = "ratings" Then RB4base = RB4base + CInt(hraw(94))
                    If CInt(hRBdata(1, lad).Value) > 3 Or CInt(hRBdata(2, lad).Value) > 19 Then
                        If CInt(hRBdata(2, lad).Value / CInt(hRBdata(1, lad).Value)) >= 7 Then
                            RB4base = RB4base + 20
                        ElseIf CInt(hRBdata(2, lad).Value / CInt(hRBdata(1, lad).Value)) <= 2 Then
                            RB4base = RB4base - 10
                        End If
                    End If
                    ' Tier selection for the fourth back follows the same name comparison.
                    If hraw(93) = hraw(411) Then
                        If CInt(hRBdata(1, lad).Value) > 30 Then
                            RB4base = RB4base - 20
                        ElseIf CInt(hRBdata(1, lad).Value) > 25 Then
                            RB4base = RB4base - 10
                        ElseIf CInt(hRBdata(1, lad).Value) > 20 Then
                            RB4base = RB4base - 5
                        End If
                    ElseIf hraw(93) = hraw(412) Then
                        If CInt(hRBdata(1, lad).Value) > 20 Then
                            RB4base = RB4base - 20
                        ElseIf CInt(hRBdata(1, lad).Value) > 15 Then
                            RB4base = RB4base - 10
                        ElseIf CInt(hRBdata(1, lad).Value) > 10 Then
                            RB4base = RB4base - 5
                        End If
                    Else
                        If CInt(hRBdata(1, lad).Value) > 10 Then
                            RB4base = RB4base - 20
                        ElseIf CInt(hRBdata(1, lad).Value) > 7 Then
                            RB4base = RB4base - 10
                        ElseIf CInt(hRBdata(1, lad).Value) > 5 Then
                            RB4base = RB4base - 5
                        End If
                    End If
                End If
            Loop
            RB4base = RB4base + hRB4fatigue
            If playtype = "carries" Then RB4base = RB4base + CInt(hraw(97)) + 1
            If RB4base < 1 Then RB4base = 1
            ' Slot 3 builds on whatever the first three backs left in rbstotal. Injured backs
            ' contribute nothing.
            rbstotal = rbstotal + RB4base
            rbArray(3) = rbstotal
        End If
        ' Fifth back, with name hraw(104), rating hraw(105), fatigue hRB5fatigue and bonus
        ' hraw(108), into slot 4.
        If hRB5injured = True Then rbArray(4) = 0
        If hRB5injured = False Then
            Dim lae As Integer = -1
            Do Until lae = 16
                lae = lae + 1
                ' Same scan keyed on hraw(104).
                If hRBdata(0, lae).Value = hraw(104) Then
                    If playtype = "ratings" Then RB5base = RB5base + CInt(hraw(105))
                    If CInt(hRBdata(1, lae).Value) > 3 Or CInt(hRBdata(2, lae).Value) > 19 Then
                        If CInt(hRBdata(2, lae).Value / CInt(hRBdata(1, lae).Value)) >= 7 Then
                            RB5base = RB5base + 20
                        ElseIf CInt(hRBdata(2, lae).Value / CInt(hRBdata(1, lae).Value)) <= 2 Then
                            RB5base = RB5base - 10
                        End If
                    End If
                    ' Tier selection for the fifth back follows the same name comparison.
                    If hraw(104) = hraw(411) Then
                        If CInt(hRBdata(1, lae).Value) > 30 Then
                            RB5base = RB5base - 20
                        ElseIf CInt(hRBdata(1, lae).Value) > 25 Then
                            RB5base = RB5base - 10
                        ElseIf CInt(hRBdata(1, lae).Value) > 20 Then
                            RB5base = RB5base - 5
                        End If
                    ElseIf hraw(104) = hraw(412) Then
                        If CInt(hRBdata(1, lae).Value) > 20 Then
                            RB5base = RB5base - 20
                        ElseIf CInt(hRBdata(1, lae).Value) > 15 Then
                            RB5base = RB5base - 10
                        ElseIf CInt(hRBdata(1, lae).Value) > 10 Then
                            RB5base = RB5base - 5
                        End If
                    Else
                        If CInt(hRBdata(1, lae).Value) > 10 Then
                            RB5base = RB5base - 20
                        ElseIf CInt(hRBdata(1, lae).Value) > 7 Then
                            RB5base = RB5base - 10
                        ElseIf CInt(hRBdata(1, lae).Value) > 5 Then
                            RB5base = RB5base - 5
                        End If
                    End If
                End If
            Loop
            RB5base = RB5base + hRB5fatigue
            If playtype = "carries" Then RB5base = RB5base + CInt(hraw(108)) + 1
            If RB5base < 1 Then RB5base = 1
            ' After slot 4, rbstotal holds the combined weight of every healthy back.
            rbstotal = rbstotal + RB5base
            rbArray(4) = rbstotal
        End If
        ' Slot 5 belongs to whichever quarterback is selected. If he matches hraw(28), hraw(36),
        ' hraw(44) or hraw(52), he is weighted only when the matching flag, hraw(33), hraw(41),
        ' hraw(49) or hraw(57), equals 1.
        If hQBCombobox1.SelectedItem = hraw(28) Then
            ' CInt needs the flag entry to be numeric. Any value other than 1, including 0 or 2,
            ' leaves slot 5 empty.
            If CInt(hraw(33)) = 1 Then
                Dim laf As Integer = -1
                Do Until laf = 16
                    laf = laf + 1
                    ' The quarterback's own row in hRBdata supplies the same carries and yards
                    ' columns the backs use.
                    If hRBdata(0, laf).Value = hraw(28) Then
                        ' For this variant the rating is hraw(31), two entries past the flag's
                        ' neighbours, and is added in full as for backs.
                        If playtype = "ratings" Then RB6base = RB6base + CInt(hraw(31))
                        If CInt(hRBdata(1, laf).Value) > 3 Or CInt(hRBdata(2, laf).Value) > 19 Then
                            If CInt(hRBdata(2, laf).Value / CInt(hRBdata(1, laf).Value)) >= 7 Then
                                RB6base = RB6base + 20
                            ElseIf CInt(hRBdata(2, laf).Value / CInt(hRBdata(1, laf).Value)) <= 2 Then
                                RB6base = RB6base - 10
                            End If
                        End If
                        ' Quarterback workload thresholds ignore hraw(411) and hraw(412). He loses
                        ' 5 above 5 carries, 10 above 10 and 20 above 15.
                        If CInt(hRBdata(1, laf).Value) > 15 Then
                            ' Example: a quarterback with 12 carries loses 10, while the hraw(411)
                            ' back at 12 carries would lose nothing.
                            RB6base = RB6base - 20
                        ElseIf CInt(hRBdata(1, laf).Value) > 10 Then
                            RB6base = RB6base - 10
                        ElseIf CInt(hRBdata(1, laf).Value) > 5 Then
                            RB6base = RB6base - 5
                        End If

                    End If
                Loop
                ' All four quarterback variants take their fatigue from hQB1runfatigue.
                RB6base = RB6base + hQB1runfatigue
                ' The carries bonus for this variant is hraw(32) plus one, applied before the
                ' floor like the backs' bonus.
                If playtype = "carries" Then RB6base = RB6base + CInt(hraw(32)) + 1
                If RB6base < 1 Then RB6base = 1
                ' Slot 5 stacks on the five backs' total, so a quarterback weight of 40 after
                ' backs totalling 55 stores 95.
                rbstotal = rbstotal + RB6base
                rbArray(5) = rbstotal
            Else
                ' With the run flag not set, slot 5 stays empty and adds nothing to rbstotal. The
                ' short-yardage keeper can still give him the ball.
                rbArray(5) = 0
            End If
        ElseIf hQBCombobox1.SelectedItem = hraw(36) Then
            ' Same weighting for the quarterback named in hraw(36), with flag hraw(41), rating
            ' hraw(39) and bonus hraw(40).
            If CInt(hraw(41)) = 1 Then
                Dim lag As Integer = -1
                Do Until lag = 16
                    lag = lag + 1
                    ' Same scan, keyed on hraw(36).
                    If hRBdata(0, lag).Value = hraw(36) Then
                        If playtype = "ratings" Then RB6base = RB6base + CInt(hraw(39))
                        If CInt(hRBdata(1, lag).Value) > 3 Or CInt(hRBdata(2, lag).Value) > 19 Then
                            If CInt(hRBdata(2, lag).Value / CInt(hRBdata(1, lag).Value)) >= 7 Then
                                RB6base = RB6base + 20
                            ElseIf CInt(hRBdata(2, lag).Value / CInt(hRBdata(1, lag).Value)) <= 2 Then
                                RB6base = RB6base - 10
                            End If
                        End If
                        ' Same thresholds as the first quarterback variant: above 15, above 10 and
                        ' above 5.
                        If CInt(hRBdata(1, lag).Value) > 15 Then
                            RB6base = RB6base - 20
                        ElseIf CInt(hRBdata(1, lag).Value) > 10 Then
                            RB6base = RB6base - 10
                        ElseIf CInt(hRBdata(1, lag).Value) > 5 Then
                            RB6base = RB6base - 5
                        End If

                    End If
                Loop
                RB6base = RB6base + hQB1runfatigue
                If playtype = "carries" Then RB6base = RB6base + CInt(hraw(40)) + 1
                If RB6base < 1 Then RB6base = 1
                rbstotal = rbstotal + RB6base
                rbArray(5) = rbstotal
            Else
                ' With flag hraw(41) not 1, this quarterback takes no weight and rbstotal is
                ' unchanged.
                rbArray(5) = 0
            End If
        ElseIf hQBCombobox1.SelectedItem = hraw(44) Then
            ' Same weighting for the quarterback named in hraw(44), with flag hraw(49), rating
            ' hraw(47) and bonus hraw(48).
            If CInt(hraw(49)) = 1 Then
                Dim lah As Integer = -1
                Do Until lah = 16
                    lah = lah + 1
                    ' Same scan, keyed on hraw(44).
                    If hRBdata(0, lah).Value = hraw(44) Then
                        If playtype = "ratings" Then RB6base = RB6base + CInt(hraw(47))
                        If CInt(hRBdata(1, lah).Value) > 3 Or CInt(hRBdata(2, lah).Value) > 19 Then
                            If CInt(hRBdata(2, lah).Value / CInt(hRBdata(1, lah).Value)) >= 7 Then
                                RB6base = RB6base + 20
                            ElseIf CInt(hRBdata(2, lah).Value / CInt(hRBdata(1, lah).Value)) <= 2 Then
                                RB6base = RB6base - 10
                            End If
                        End If
                        ' Same three workload thresholds.
                        If CInt(hRBdata(1, lah).Value) > 15 Then
                            RB6base = RB6base - 20
                        ElseIf CInt(hRBdata(1, lah).Value) > 10 Then
                            RB6base = RB6base - 10
                        ElseIf CInt(hRBdata(1, lah).Value) > 5 Then
                            RB6base = RB6base - 5
                        End If

                    End If
                Loop
                RB6base = RB6base + hQB1runfatigue
                If playtype = "carries" Then RB6base = RB6base + CInt(hraw(48)) + 1
                If RB6base < 1 Then RB6base = 1
                rbstotal = rbstotal + RB6base
                rbArray(5) = rbstotal
            Else
                ' With flag hraw(49) not 1, slot 5 stays empty.
                rbArray(5) = 0
            End If
        ElseIf hQBCombobox1.SelectedItem = hraw(52) Then
            ' Same weighting for the quarterback named in hraw(52), with flag hraw(57), rating
            ' hraw(55) and bonus hraw(56).
            If CInt(hraw(57)) = 1 Then
                Dim lai As Integer = -1
                Do Until lai = 16
                    lai = lai + 1
                    ' Same scan, keyed on hraw(52).
                    If hRBdata(0, lai).Value = hraw(52) Then
                        If playtype = "ratings" Then RB6base = RB6base + CInt(hraw(55))
                        If CInt(hRBdata(1, lai).Value) > 3 Or CInt(hRBdata(2, lai).Value) > 19 Then
                            If CInt(hRBdata(2, lai).Value / CInt(hRBdata(1, lai).Value)) >= 7 Then
                                RB6base = RB6base + 20
                            ElseIf CInt(hRBdata(2, lai).Value / CInt(hRBdata(1, lai).Value)) <= 2 Then
                                RB6base = RB6base - 10
                            End If
                        End If
                        ' Same three workload thresholds.
                        If CInt(hRBdata(1, lai).Value) > 15 Then
                            RB6base = RB6base - 20
                        ElseIf CInt(hRBdata(1, lai).Value) > 10 Then
                            RB6base = RB6base - 10
                        ElseIf CInt(hRBdata(1, lai).Value) > 5 Then
                            RB6base = RB6base - 5
                        End If

                    End If
                Loop
                RB6base = RB6base + hQB1runfatigue
                If playtype = "carries" Then RB6base = RB6base + CInt(hraw(56)) + 1
                If RB6base < 1 Then RB6base = 1
                rbstotal = rbstotal + RB6base
                rbArray(5) = rbstotal
            Else
                ' With flag hraw(57) not 1, slot 5 stays empty.
                rbArray(5) = 0
            End If
        Else
            ' A selected quarterback outside the four listed names gets a fixed weight of 80, with
            ' no rating, carries or fatigue input. He is always drawable in slot 5.
            rbstotal = rbstotal + 80
            rbArray(5) = rbstotal
        End If

        ' favored is True only when the home side leads by more than 30. Example: 45 to 14 is a
        ' 31-point lead and sets it. 44 to 14 does not.
        Dim favored As Boolean = False
        If hscore > vscore + 30 Then
            favored = True
        Else
            favored = False
        End If


        ' A receiver enters only when uninjured and rated at least 74. His rating is hraw(116),
        ' one index past his name in hraw(115), and his weight is the amount above 73. Example: 74
        ' gives 1, 85 gives 12, and 73 or lower gives nothing. OrElse skips the rating conversion
        ' for an injured receiver.
        If hWR1injured = True OrElse CInt(hraw(116)) < 74 Then
            rbArray(6) = 0
        Else
            ' The rating is added and then 73 subtracted, so receivers carry far less weight than
            ' a back whose full rating is added in "ratings" mode. Example: a receiver rated 90
            ' adds 17.
            rbstotal = rbstotal + CInt(hraw(116)) - 73
            rbArray(6) = rbstotal
        End If
        ' Receivers two to eight follow the same rule, each rating sitting one index after the
        ' name used for him below.
        If hWR2injured = True OrElse CInt(hraw(127)) < 74 Then
            ' Slot 7 uses rating hraw(127) for the receiver named in hraw(126).
            rbArray(7) = 0
        Else
            rbstotal = rbstotal + CInt(hraw(127)) - 73
            rbArray(7) = rbstotal
        End If
        ' Slot 8 uses rating hraw(138) for the receiver named in hraw(137).
        If hWR3injured = True OrElse CInt(hraw(138)) < 74 Then
            rbArray(8) = 0
        Else
            rbstotal = rbstotal + CInt(hraw(138)) - 73
            rbArray(8) = rbstotal
        End If
        ' Slot 9 uses rating hraw(149) for the receiver named in hraw(148).
        If hWR4injured = True OrElse CInt(hraw(149)) < 74 Then
            rbArray(9) = 0
        Else
            rbstotal = rbstotal + CInt(hraw(149)) - 73
            rbArray(9) = rbstotal
        End If
        ' Slot 10 uses rating hraw(160) for the receiver named in hraw(159).
        If hWR5injured = True OrElse CInt(hraw(160)) < 74 Then
            rbArray(10) = 0
        Else
            rbstotal = rbstotal + CInt(hraw(160)) - 73
            rbArray(10) = rbstotal
        End If
        ' Slot 11 uses rating hraw(171) for the receiver named in hraw(170).
        If hWR6injured = True OrElse CInt(hraw(171)) < 74 Then
            rbArray(11) = 0
        Else
            rbstotal = rbstotal + CInt(hraw(171)) - 73
            rbArray(11) = rbstotal
        End If
        ' Slot 12 uses rating hraw(182) for the receiver named in hraw(181).
        If hWR7injured = True OrElse CInt(hraw(182)) < 74 Then
            rbArray(12) = 0
        Else
            rbstotal = rbstotal + CInt(hraw(182)) - 73
            rbArray(12) = rbstotal
        End If
        ' Slot 13 uses rating hraw(193) for the receiver named in hraw(192). After this block,
        ' rbstotal is final and every later draw is bounded by it.
        If hWR8injured = True OrElse CInt(hraw(193)) < 74 Then
            rbArray(13) = 0
        Else
            rbstotal = rbstotal + CInt(hraw(193)) - 73
            rbArray(13) = rbstotal
        End If

        ' One roll serves two purposes. It decides the 20% short-yardage quarterback keeper here
        ' and, in "starters" mode, the choice among the scripted run styles below.
        runtypedice = Dice.Next(1, 101)
        ' In a 1-yard situation, rolls 1 to 20 hand the ball to the selected quarterback directly.
        ' His weight and run flag play no part in this.
        If (yardline = 1 Or Distance = 1) And runtypedice < 21 Then
            hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
        Else
            ' Drawn once, from 1 to rbstotal. Every weighted walk below starts from this draw with
            ' bbb at 0, including the fallbacks inside the "starters" branch.
            rundcall = Dice.Next(1, rbstotal + 1)
            ' rundcallfound ends every weighted walk. Once it is True, any later loop that tests
            ' it is skipped at once.
            Dim rundcallfound As Boolean = False
            ' bbb is the slot index for every walk below. It is never reset between walks in the
            ' scripted branch, which is harmless because at most one walk runs to completion.
            Dim bbb As Integer = 0
            ' "ratings" and "carries" use the plain weighted pick. "starters" goes through the
            ' scripted choices by runtypedice.
            If playtype <> "starters" Then

                Do Until rundcallfound = True
                    ' Weighted pick: walk the slots until the first cumulative value that is not
                    ' below the draw. Empty slots are passed over because the draw is at least 1.
                    ' Example: weights of 30, injured, 25, injured, injured, an unlisted
                    ' quarterback at 80 and one receiver at 7 give totals of 30, 0, 55, 0, 0, 135,
                    ' 142. A draw of 100 stops at slot 5 and gives the ball to the quarterback,
                    ' who wins 80 of every 142 draws.
                    If rundcall > rbArray(bbb) Then
                        ' Stepping to the next slot keeps the same draw, so the draw is compared
                        ' against ever larger totals until one covers it.
                        bbb = bbb + 1
                        ' Running past the last slot starts over at slot 0 with a fresh draw.
                        If bbb = 14 Then
                            bbb = 0
                            ' Dice.Next(1, rbstotal + 1) yields 1 to rbstotal, so a fresh draw
                            ' always falls within the largest stored total.
                            rundcall = Dice.Next(1, rbstotal + 1)
                        End If
                    Else
                        ' Each slot index maps back to the name entry for that slot. The backs'
                        ' names sit eleven entries apart (60, 71, 82, 93, 104), and so do the
                        ' receivers' (115 to 192).
                        Select Case bbb
                            Case 0
                                ' Injured backs hold zero totals and are passed over by the walk,
                                ' so a back picked here is never one flagged as injured.
                                hRBComboBox1.SelectedItem = hraw(60)
                                rundcallfound = True
                            Case 1
                                hRBComboBox1.SelectedItem = hraw(71)
                                rundcallfound = True
                            Case 2
                                hRBComboBox1.SelectedItem = hraw(82)
                                rundcallfound = True
                            Case 3
                                hRBComboBox1.SelectedItem = hraw(93)
                                rundcallfound = True
                            Case 4
                                hRBComboBox1.SelectedItem = hraw(104)
                                rundcallfound = True
                            Case 5
                                ' Slot 5 resolves to whoever is selected at quarterback, not to a
                                ' fixed name.
                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                rundcallfound = True
                            Case 6
                                ' Receivers from slot 6 onward are chosen by the same walk, at the
                                ' small weights worked out above.
                                hRBComboBox1.SelectedItem = hraw(115)
                                rundcallfound = True
                            Case 7
                                hRBComboBox1.SelectedItem = hraw(126)
                                rundcallfound = True
                            Case 8
                                hRBComboBox1.SelectedItem = hraw(137)
                                rundcallfound = True
                            Case 9
                                hRBComboBox1.SelectedItem = hraw(148)
                                rundcallfound = True
                            Case 10
                                hRBComboBox1.SelectedItem = hraw(159)
                                rundcallfound = True
                            Case 11
                                hRBComboBox1.SelectedItem = hraw(170)
                                rundcallfound = True
                            Case 12
                                hRBComboBox1.SelectedItem = hraw(181)
                                rundcallfound = True
                            Case 13
                                hRBComboBox1.SelectedItem = hraw(192)
                                rundcallfound = True
                            Case Else
                                ' bbb is held between 0 and 13 by the wrap above.
                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                rundcallfound = True
                        End Select

                    End If
                Loop
            Else
                ' In the scripted branch, breakaway True means no carrier has been set yet. Each
                ' later step runs only while it is still True.
                breakaway = False
                ' runtypedice is the same roll already used for the quarterback keeper check. In a
                ' 1-yard situation only rolls 21 to 100 reach here. Rolls 1 to 60 then cover 40 of
                ' 80 outcomes, half, instead of 60 of 100.
                Select Case runtypedice

                    ' The range includes both ends, so 60 rolls out of 100 land here.
                    Case 1 To 60 'breakaway run

                        ' The first choice is whoever hraw(411) names, if he is uninjured.
                        ' Quarterback names have no case here. If hraw(411) matches no listed
                        ' player, the first back is tried instead.
                        Select Case hraw(411)
                            ' Select Case compares hraw(411) against each name in order and takes
                            ' the first equal one. If two slots share a name, only the first is
                            ' tried.
                            Case hraw(60)
                                ' An injured first choice only sets breakaway. Nobody is given the
                                ' ball here, and the steps below decide.
                                If hRB1injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(60)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(71)
                                If hRB2injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(71)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(82)
                                If hRB3injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(82)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(93)
                                If hRB4injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(93)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(104)
                                If hRB5injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(104)
                                Else
                                    breakaway = True
                                End If
                            ' hraw(411) may name a receiver. In that case the receiver's injury
                            ' flag decides, not his rating.
                            Case hraw(115)
                                If hWR1injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(115)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(126)
                                If hWR2injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(126)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(137)
                                If hWR3injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(137)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(148)
                                If hWR4injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(148)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(159)
                                If hWR5injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(159)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(170)
                                If hWR6injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(170)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(181)
                                If hWR7injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(181)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(192)
                                If hWR8injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(192)
                                Else
                                    breakaway = True
                                End If
                            Case Else
                                If hRB1injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(60)
                                Else
                                    breakaway = True
                                End If
                        End Select
                        ' JT is the selected quarterback's name when his run flag is 1, and
                        ' hraw(412) otherwise.
                        Dim JT As String = ""
                        ' Everything from here on is skipped when the first choice succeeded. So a
                        ' healthy hraw(411) player takes every roll in this case.
                        If breakaway = True Then
                            ' The JT chain mirrors the slot 5 chain: the first matching
                            ' quarterback name decides, and his run flag picks between him and
                            ' hraw(412).
                            If hQBCombobox1.SelectedItem = hraw(28) Then
                                If CInt(hraw(33)) = 1 Then
                                    JT = hraw(28) 'run
                                Else
                                    JT = hraw(412) 'pass
                                End If
                            ElseIf hQBCombobox1.SelectedItem = hraw(36) Then
                                If CInt(hraw(41)) = 1 Then
                                    JT = hraw(36) 'run
                                Else
                                    JT = hraw(412) 'pass
                                End If
                            ElseIf hQBCombobox1.SelectedItem = hraw(44) Then
                                If CInt(hraw(49)) = 1 Then
                                    JT = hraw(44) 'run
                                Else
                                    JT = hraw(412) 'pass
                                End If
                            ElseIf hQBCombobox1.SelectedItem = hraw(52) Then
                                If CInt(hraw(57)) = 1 Then
                                    JT = hraw(52) 'run
                                Else
                                    JT = hraw(412)
                                End If

                            Else
                                JT = hraw(412)
                            End If
                            ' Quarterback names are not among these cases. A running quarterback
                            ' held in JT ends in Case Else, and the first back is tried.
                            Select Case JT 'qb last
                                Case hraw(60) 'pass
                                    If hRB1injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(60)
                                        ' Clearing breakaway stops both the hraw(412) attempt and
                                        ' the weighted fallback below.
                                        breakaway = False
                                    End If
                                Case hraw(71) 'pass
                                    If hRB2injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(71)
                                        breakaway = False
                                    End If
                                Case hraw(82) 'pass
                                    If hRB3injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(82)
                                        breakaway = False
                                    End If
                                Case hraw(93) 'pass
                                    If hRB4injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(93)
                                        breakaway = False
                                    End If
                                Case hraw(104) 'pass
                                    If hRB5injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(104)
                                        breakaway = False
                                    End If
                                Case hraw(115) 'pass
                                    If hWR1injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(115)
                                        breakaway = False
                                    End If
                                Case hraw(126) 'pass
                                    If hWR2injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(126)
                                        breakaway = False
                                    End If
                                Case hraw(137) 'pass
                                    If hWR3injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(137)
                                        breakaway = False
                                    End If
                                Case hraw(148) 'pass
                                    If hWR4injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(148)
                                        breakaway = False
                                    End If
                                Case hraw(159) 'pass
                                    If hWR5injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(159)
                                        breakaway = False
                                    End If
                                Case hraw(170) 'pass
                                    If hWR6injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(170)
                                        breakaway = False
                                    End If
                                Case hraw(181) 'pass
                                    If hWR7injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(181)
                                        breakaway = False
                                    End If
                                Case hraw(192) 'pass
                                    If hWR8injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(192)
                                        breakaway = False
                                    End If
                                ' If JT names nobody in the list, the first back is tried, and
                                ' only when he is healthy.
                                Case Else
                                    If hRB1injured = False Then
                                        hRBComboBox1.SelectedItem = hraw(60)
                                        breakaway = False
                                    End If
                            End Select

                            ' If nobody is set yet and JT was not already hraw(412), hraw(412) is
                            ' tried next. If JT was hraw(412), that player has just failed and the
                            ' weighted pick decides.
                            If breakaway = True Then
                                ' Comparing JT with hraw(412) tells whether the player JT named
                                ' has already been tried.
                                If JT <> hraw(412) Then
                                    Select Case hraw(412)
                                        ' The same name-to-slot mapping as the first choice, now
                                        ' keyed on hraw(412).
                                        Case hraw(60)
                                            If hRB1injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(60)
                                                breakaway = False
                                            End If
                                        Case hraw(71)
                                            If hRB2injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(71)
                                                breakaway = False
                                            End If
                                        Case hraw(82)
                                            If hRB3injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(82)
                                                breakaway = False
                                            End If
                                        Case hraw(93)
                                            If hRB4injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(93)
                                                breakaway = False
                                            End If
                                        Case hraw(104)
                                            If hRB5injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(104)
                                                breakaway = False
                                            End If
                                        Case hraw(115)
                                            If hWR1injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(115)
                                                breakaway = False
                                            End If
                                        Case hraw(126)
                                            If hWR2injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(126)
                                                breakaway = False
                                            End If
                                        Case hraw(137)
                                            If hWR3injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(137)
                                                breakaway = False
                                            End If
                                        Case hraw(148)
                                            If hWR4injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(148)
                                                breakaway = False
                                            End If
                                        Case hraw(159)
                                            If hWR5injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(159)
                                                breakaway = False
                                            End If
                                        Case hraw(170)
                                            If hWR6injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(170)
                                                breakaway = False
                                            End If
                                        Case hraw(181)
                                            If hWR7injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(181)
                                                breakaway = False
                                            End If
                                        Case hraw(192)
                                            If hWR8injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(192)
                                                breakaway = False
                                            End If
                                        ' When hraw(412) names nobody listed, the first back is
                                        ' the candidate here too.
                                        Case Else
                                            If hRB1injured = False Then
                                                hRBComboBox1.SelectedItem = hraw(60)
                                                breakaway = False
                                            End If
                                    End Select
                                Else
                                    ' Uses the draw made before the branch, with bbb still at 0.
                                    Do Until rundcallfound = True
                                        ' Injured backs and receivers hold zero totals, so this
                                        ' walk cannot land on them.
                                        If rundcall > rbArray(bbb) Then
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        Else
                                            Select Case bbb
                                                Case 0
                                                    hRBComboBox1.SelectedItem = hraw(60)
                                                    rundcallfound = True
                                                Case 1
                                                    hRBComboBox1.SelectedItem = hraw(71)
                                                    rundcallfound = True
                                                Case 2
                                                    hRBComboBox1.SelectedItem = hraw(82)
                                                    rundcallfound = True
                                                Case 3
                                                    hRBComboBox1.SelectedItem = hraw(93)
                                                    rundcallfound = True
                                                Case 4
                                                    hRBComboBox1.SelectedItem = hraw(104)
                                                    rundcallfound = True
                                                Case 5
                                                    hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                    rundcallfound = True
                                                Case 6
                                                    hRBComboBox1.SelectedItem = hraw(115)
                                                    rundcallfound = True
                                                Case 7
                                                    hRBComboBox1.SelectedItem = hraw(126)
                                                    rundcallfound = True
                                                Case 8
                                                    hRBComboBox1.SelectedItem = hraw(137)
                                                    rundcallfound = True
                                                Case 9
                                                    hRBComboBox1.SelectedItem = hraw(148)
                                                    rundcallfound = True
                                                Case 10
                                                    hRBComboBox1.SelectedItem = hraw(159)
                                                    rundcallfound = True
                                                Case 11
                                                    hRBComboBox1.SelectedItem = hraw(170)
                                                    rundcallfound = True
                                                Case 12
                                                    hRBComboBox1.SelectedItem = hraw(181)
                                                    rundcallfound = True
                                                Case 13
                                                    hRBComboBox1.SelectedItem = hraw(192)
                                                    rundcallfound = True
                                                Case Else
                                                    hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                    rundcallfound = True
                                            End Select

                                        End If
                                    Loop
                                End If
                            End If

                            ' Last resort when the hraw(412) attempt also failed. If the weighted
                            ' loop just above already ran, rundcallfound is True and this loop
                            ' ends at once.
                            If breakaway = True Then
                                ' This walk can pick any non-zero slot, including hraw(411) or
                                ' hraw(412) themselves if they are healthy.
                                Do Until rundcallfound = True
                                    If rundcall > rbArray(bbb) Then
                                        bbb = bbb + 1
                                        If bbb = 14 Then
                                            bbb = 0
                                            rundcall = Dice.Next(1, rbstotal + 1)
                                        End If
                                    Else
                                        Select Case bbb
                                            Case 0
                                                hRBComboBox1.SelectedItem = hraw(60)
                                                rundcallfound = True
                                            Case 1
                                                hRBComboBox1.SelectedItem = hraw(71)
                                                rundcallfound = True
                                            Case 2
                                                hRBComboBox1.SelectedItem = hraw(82)
                                                rundcallfound = True
                                            Case 3
                                                hRBComboBox1.SelectedItem = hraw(93)
                                                rundcallfound = True
                                            Case 4
                                                hRBComboBox1.SelectedItem = hraw(104)
                                                rundcallfound = True
                                            Case 5
                                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                rundcallfound = True
                                            Case 6
                                                hRBComboBox1.SelectedItem = hraw(115)
                                                rundcallfound = True
                                            Case 7
                                                hRBComboBox1.SelectedItem = hraw(126)
                                                rundcallfound = True
                                            Case 8
                                                hRBComboBox1.SelectedItem = hraw(137)
                                                rundcallfound = True
                                            Case 9
                                                hRBComboBox1.SelectedItem = hraw(148)
                                                rundcallfound = True
                                            Case 10
                                                hRBComboBox1.SelectedItem = hraw(159)
                                                rundcallfound = True
                                            Case 11
                                                hRBComboBox1.SelectedItem = hraw(170)
                                                rundcallfound = True
                                            Case 12
                                                hRBComboBox1.SelectedItem = hraw(181)
                                                rundcallfound = True
                                            Case 13
                                                hRBComboBox1.SelectedItem = hraw(192)
                                                rundcallfound = True
                                            Case Else
                                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                rundcallfound = True
                                        End Select

                                    End If
                                Loop
                            End If
                        End If

                        'back to running plays
                    Case 61 To 83 'behind the los run
                        ' Same JT rule as in the first scripted case.
                        Dim JT As String = ""
                        ' breakaway is False on entry, so it becomes True only through an injured
                        ' choice below.
                        If hQBCombobox1.SelectedItem = hraw(28) Then
                            If CInt(hraw(33)) = 1 Then
                                JT = hraw(28) 'run
                            Else
                                JT = hraw(412) 'pass
                            End If
                        ElseIf hQBCombobox1.SelectedItem = hraw(36) Then
                            If CInt(hraw(41)) = 1 Then
                                JT = hraw(36) 'run
                            Else
                                JT = hraw(412) 'pass
                            End If
                        ElseIf hQBCombobox1.SelectedItem = hraw(44) Then
                            If CInt(hraw(49)) = 1 Then
                                JT = hraw(44) 'run
                            Else
                                JT = hraw(412) 'pass
                            End If
                        ElseIf hQBCombobox1.SelectedItem = hraw(52) Then
                            If CInt(hraw(57)) = 1 Then
                                JT = hraw(52) 'run
                            Else
                                JT = hraw(412)
                            End If

                        Else
                            JT = hraw(412)
                        End If
                        ' Here a running quarterback keeps the ball himself. Otherwise the player
                        ' JT names is tried first.
                        Select Case JT
                            ' One Case can list several expressions. Any of the four quarterback
                            ' names matches, and the carrier becomes the selected quarterback
                            ' rather than the matched name.
                            Case hraw(28), hraw(36), hraw(44), hraw(52)
                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                            ' Each listed player is taken only if healthy. Otherwise breakaway
                            ' marks the fallbacks that follow as needed.
                            Case hraw(60) 'SB
                                If hRB1injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(60)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(71) 'SB
                                If hRB2injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(71)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(82) 'SB
                                If hRB3injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(82)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(93) 'SB
                                If hRB4injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(93)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(104) 'SB
                                If hRB5injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(104)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(115) 'SB
                                If hWR1injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(115)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(126) 'SB
                                If hWR2injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(126)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(137) 'SB
                                If hWR3injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(137)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(148) 'SB
                                If hWR4injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(148)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(159) 'SB
                                If hWR5injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(159)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(170) 'SB
                                If hWR6injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(170)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(181) 'SB
                                If hWR7injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(181)
                                Else
                                    breakaway = True
                                End If
                            Case hraw(192) 'SB
                                If hWR8injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(192)
                                Else
                                    breakaway = True
                                End If
                            ' A JT that names nobody listed is treated like a pass-first choice,
                            ' and the first back is tried.
                            Case Else 'pass
                                If hRB1injured = False Then
                                    hRBComboBox1.SelectedItem = hraw(60)
                                Else
                                    breakaway = True
                                End If
                        End Select

                        ' If JT named someone other than hraw(412), hraw(412) is tried. If JT was
                        ' hraw(412) and failed, hraw(411) is tried instead.
                        If breakaway = True Then
                            ' Here a failed JT other than hraw(412) leads next to hraw(412), which
                            ' mirrors the order in the first scripted case.
                            If JT <> hraw(412) Then
                                Select Case hraw(412)
                                    Case hraw(60)
                                        If hRB1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(60)
                                            breakaway = False
                                        End If
                                    Case hraw(71)
                                        If hRB2injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(71)
                                            breakaway = False
                                        End If
                                    Case hraw(82)
                                        If hRB3injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(82)
                                            breakaway = False
                                        End If
                                    Case hraw(93)
                                        If hRB4injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(93)
                                            breakaway = False
                                        End If
                                    Case hraw(104)
                                        If hRB5injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(104)
                                            breakaway = False
                                        End If
                                    Case hraw(115)
                                        If hWR1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(115)
                                            breakaway = False
                                        End If
                                    Case hraw(126)
                                        If hWR2injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(126)
                                            breakaway = False
                                        End If
                                    Case hraw(137)
                                        If hWR3injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(137)
                                            breakaway = False
                                        End If
                                    Case hraw(148)
                                        If hWR4injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(148)
                                            breakaway = False
                                        End If
                                    Case hraw(159)
                                        If hWR5injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(159)
                                            breakaway = False
                                        End If
                                    Case hraw(170)
                                        If hWR6injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(170)
                                            breakaway = False
                                        End If
                                    Case hraw(181)
                                        If hWR7injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(181)
                                            breakaway = False
                                        End If
                                    Case hraw(192)
                                        If hWR8injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(192)
                                            breakaway = False
                                        End If
                                    Case Else
                                        If hRB1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(60)
                                            breakaway = False
                                        End If
                                End Select
                            Else
                                ' Reached when JT was hraw(412) and he could not take the ball, so
                                ' hraw(411) gets the next try.
                                Select Case hraw(411)
                                    Case hraw(60)
                                        If hRB1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(60)
                                            breakaway = False
                                        End If
                                    Case hraw(71)
                                        If hRB2injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(71)
                                            breakaway = False
                                        End If
                                    Case hraw(82)
                                        If hRB3injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(82)
                                            breakaway = False
                                        End If
                                    Case hraw(93)
                                        If hRB4injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(93)
                                            breakaway = False
                                        End If
                                    Case hraw(104)
                                        If hRB5injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(104)
                                            breakaway = False
                                        End If
                                    Case hraw(115)
                                        If hWR1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(115)
                                            breakaway = False
                                        End If
                                    Case hraw(126)
                                        If hWR2injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(126)
                                            breakaway = False
                                        End If
                                    Case hraw(137)
                                        If hWR3injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(137)
                                            breakaway = False
                                        End If
                                    Case hraw(148)
                                        If hWR4injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(148)
                                            breakaway = False
                                        End If
                                    Case hraw(159)
                                        If hWR5injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(159)
                                            breakaway = False
                                        End If
                                    Case hraw(170)
                                        If hWR6injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(170)
                                            breakaway = False
                                        End If
                                    Case hraw(181)
                                        If hWR7injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(181)
                                            breakaway = False
                                        End If
                                    Case hraw(192)
                                        If hWR8injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(192)
                                            breakaway = False
                                        End If
                                    Case Else
                                        If hRB1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(60)
                                            breakaway = False
                                        End If
                                End Select
                            End If

                            ' Reached only when the attempt above left nobody set; tries
                            ' hraw(411).
                            If breakaway = True Then
                                ' Keyed on hraw(411) again, with the same per-player injury
                                ' checks.
                                Select Case hraw(411)
                                    Case hraw(60)
                                        If hRB1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(60)
                                            breakaway = False
                                        End If
                                    Case hraw(71)
                                        If hRB2injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(71)
                                            breakaway = False
                                        End If
                                    Case hraw(82)
                                        If hRB3injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(82)
                                            breakaway = False
                                        End If
                                    Case hraw(93)
                                        If hRB4injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(93)
                                            breakaway = False
                                        End If
                                    Case hraw(104)
                                        If hRB5injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(104)
                                            breakaway = False
                                        End If
                                    Case hraw(115)
                                        If hWR1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(115)
                                            breakaway = False
                                        End If
                                    Case hraw(126)
                                        If hWR2injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(126)
                                            breakaway = False
                                        End If
                                    Case hraw(137)
                                        If hWR3injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(137)
                                            breakaway = False
                                        End If
                                    Case hraw(148)
                                        If hWR4injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(148)
                                            breakaway = False
                                        End If
                                    Case hraw(159)
                                        If hWR5injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(159)
                                            breakaway = False
                                        End If
                                    Case hraw(170)
                                        If hWR6injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(170)
                                            breakaway = False
                                        End If
                                    Case hraw(181)
                                        If hWR7injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(181)
                                            breakaway = False
                                        End If
                                    Case hraw(192)
                                        If hWR8injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(192)
                                            breakaway = False
                                        End If
                                    Case Else
                                        If hRB1injured = False Then
                                            hRBComboBox1.SelectedItem = hraw(60)
                                            breakaway = False
                                        End If
                                End Select
                            End If

                            ' Weighted pick as the final fallback, starting from the original
                            ' draw.
                            If breakaway = True Then
                                ' No weighted walk has run earlier in this case, so rundcallfound
                                ' is still False and the walk starts from the first draw.
                                Do Until rundcallfound = True
                                    If rundcall > rbArray(bbb) Then
                                        bbb = bbb + 1
                                        If bbb = 14 Then
                                            bbb = 0
                                            rundcall = Dice.Next(1, rbstotal + 1)
                                        End If
                                    Else
                                        Select Case bbb
                                            Case 0
                                                hRBComboBox1.SelectedItem = hraw(60)
                                                rundcallfound = True
                                            Case 1
                                                hRBComboBox1.SelectedItem = hraw(71)
                                                rundcallfound = True
                                            Case 2
                                                hRBComboBox1.SelectedItem = hraw(82)
                                                rundcallfound = True
                                            Case 3
                                                hRBComboBox1.SelectedItem = hraw(93)
                                                rundcallfound = True
                                            Case 4
                                                hRBComboBox1.SelectedItem = hraw(104)
                                                rundcallfound = True
                                            Case 5
                                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                rundcallfound = True
                                            Case 6
                                                hRBComboBox1.SelectedItem = hraw(115)
                                                rundcallfound = True
                                            Case 7
                                                hRBComboBox1.SelectedItem = hraw(126)
                                                rundcallfound = True
                                            Case 8
                                                hRBComboBox1.SelectedItem = hraw(137)
                                                rundcallfound = True
                                            Case 9
                                                hRBComboBox1.SelectedItem = hraw(148)
                                                rundcallfound = True
                                            Case 10
                                                hRBComboBox1.SelectedItem = hraw(159)
                                                rundcallfound = True
                                            Case 11
                                                hRBComboBox1.SelectedItem = hraw(170)
                                                rundcallfound = True
                                            Case 12
                                                hRBComboBox1.SelectedItem = hraw(181)
                                                rundcallfound = True
                                            Case 13
                                                hRBComboBox1.SelectedItem = hraw(192)
                                                rundcallfound = True
                                            Case Else
                                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                rundcallfound = True
                                        End Select

                                    End If
                                Loop
                            End If
                        End If


                        'back to running plays
                    Case Else

                        ' Counts full passes over the slots in this restricted search.
                        Dim repeats As Integer = 0

                        ' Weighted pick that refuses the players named in hraw(411) and hraw(412).
                        Do Until rundcallfound = True
                            ' The walk is the same as the plain weighted pick until a slot is
                            ' reached. Only then is the name checked against the two refused
                            ' players.
                            If rundcall > rbArray(bbb) Then
                                bbb = bbb + 1
                                If bbb = 14 Then
                                    repeats = repeats + 1
                                    bbb = 0
                                    rundcall = Dice.Next(1, rbstotal + 1)
                                End If
                            Else
                                Select Case bbb
                                    Case 0
                                        hRBComboBox1.SelectedItem = hraw(60)
                                        ' A refused pick moves to the next slot with the same
                                        ' draw. Later non-zero slots hold larger totals, so the
                                        ' next non-zero slot is taken. A refusal therefore passes
                                        ' the ball along in slot order rather than redrawing.
                                        ' Example: with totals 30, 55, 135 and slot 0 refused, a
                                        ' draw of 12 goes to slot 1.
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            ' A wrap caused by a refusal counts toward repeats
                                            ' just like an ordinary wrap.
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 1
                                        hRBComboBox1.SelectedItem = hraw(71)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 2
                                        hRBComboBox1.SelectedItem = hraw(82)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 3
                                        hRBComboBox1.SelectedItem = hraw(93)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 4
                                        hRBComboBox1.SelectedItem = hraw(104)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    ' The quarterback is refused too if his name equals hraw(411)
                                    ' or hraw(412).
                                    Case 5
                                        ' Slot 5 resolves to the selected quarterback before the
                                        ' refusal test, as in the plain walk.
                                        hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 6
                                        ' Receivers can be refused too, when hraw(411) or
                                        ' hraw(412) name one of them.
                                        hRBComboBox1.SelectedItem = hraw(115)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 7
                                        hRBComboBox1.SelectedItem = hraw(126)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 8
                                        hRBComboBox1.SelectedItem = hraw(137)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 9
                                        hRBComboBox1.SelectedItem = hraw(148)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 10
                                        hRBComboBox1.SelectedItem = hraw(159)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 11
                                        hRBComboBox1.SelectedItem = hraw(170)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 12
                                        hRBComboBox1.SelectedItem = hraw(181)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case 13
                                        hRBComboBox1.SelectedItem = hraw(192)
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                    Case Else
                                        hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                        If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                                            rundcallfound = True
                                        Else
                                            bbb = bbb + 1
                                            If bbb = 14 Then
                                                repeats = repeats + 1
                                                bbb = 0
                                                rundcall = Dice.Next(1, rbstotal + 1)
                                            End If
                                        End If
                                End Select
                            End If
                            ' After three full wraps without an acceptable carrier, the refusal of
                            ' hraw(411) and hraw(412) is dropped. This happens, for instance, when
                            ' only those two players carry any weight.
                            If repeats > 2 Then
                                ' Once the inner loop below finishes, rundcallfound is True and
                                ' the outer loop stops, so the reset has no later effect.
                                repeats = 0
                                ' This loop draws afresh on every step and carries on from the
                                ' current bbb. It takes the first slot whose total covers
                                ' whichever draw comes up at that point.
                                Do Until rundcallfound = True
                                    rundcall = Dice.Next(1, rbstotal + 1)
                                    If rundcall > rbArray(bbb) Then
                                        bbb = bbb + 1
                                        If bbb = 14 Then
                                            bbb = 0
                                            ' At a wrap, a draw is made here and then replaced by
                                            ' the one at the top of the next pass.
                                            rundcall = Dice.Next(1, rbstotal + 1)
                                        End If
                                    Else
                                        Select Case bbb
                                            Case 0
                                                hRBComboBox1.SelectedItem = hraw(60)
                                                rundcallfound = True
                                            Case 1
                                                hRBComboBox1.SelectedItem = hraw(71)
                                                rundcallfound = True
                                            Case 2
                                                hRBComboBox1.SelectedItem = hraw(82)
                                                rundcallfound = True
                                            Case 3
                                                hRBComboBox1.SelectedItem = hraw(93)
                                                rundcallfound = True
                                            Case 4
                                                hRBComboBox1.SelectedItem = hraw(104)
                                                rundcallfound = True
                                            Case 5
                                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                rundcallfound = True
                                            Case 6
                                                hRBComboBox1.SelectedItem = hraw(115)
                                                rundcallfound = True
                                            Case 7
                                                hRBComboBox1.SelectedItem = hraw(126)
                                                rundcallfound = True
                                            Case 8
                                                hRBComboBox1.SelectedItem = hraw(137)
                                                rundcallfound = True
                                            Case 9
                                                hRBComboBox1.SelectedItem = hraw(148)
                                                rundcallfound = True
                                            Case 10
                                                hRBComboBox1.SelectedItem = hraw(159)
                                                rundcallfound = True
                                            Case 11
                                                hRBComboBox1.SelectedItem = hraw(170)
                                                rundcallfound = True
                                            Case 12
                                                hRBComboBox1.SelectedItem = hraw(181)
                                                rundcallfound = True
                                            Case 13
                                                hRBComboBox1.SelectedItem = hraw(192)
                                                rundcallfound = True
                                            Case Else
                                                hRBComboBox1.SelectedItem = hQBCombobox1.SelectedItem
                                                rundcallfound = True
                                        End Select

                                    End If
                                Loop
                            End If
                        Loop

                End Select

            End If
        End If
        ' This roll is separate from runtypedice and decides only the run type.
        Dim fdpassdice As Integer = Dice.Next(1, 101)
        ' Inbounds is tested before OutofBounds, so if both were checked the Inbounds rules would
        ' apply.
        If Inbounds.Checked = True Then
            ' The same 1-yard condition as the keeper test, written with Distance first.
            If (Distance = 1 Or yardline = 1) Then
                ' This uses the fresh fdpassdice, so rolls 1 to 90 cover 90% of outcomes whatever
                ' runtypedice was.
                If fdpassdice <= 90 Then
                    ' In a 1-yard situation, rolls 1 to 90 give a receiver carrier a random index
                    ' from 0 to 2. Any other carrier gets index 3 when the list has a fourth item,
                    ' or index 0 when it doesn't.
                    If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                        ' The carrier is compared against the eight receiver names. A quarterback
                        ' carrier matches none and goes to the Else.
                        If hRBComboBox1.SelectedItem = hraw(115) Or hRBComboBox1.SelectedItem = hraw(126) Or hRBComboBox1.SelectedItem = hraw(137) Or hRBComboBox1.SelectedItem = hraw(148) Or hRBComboBox1.SelectedItem = hraw(159) Or hRBComboBox1.SelectedItem = hraw(170) Or hRBComboBox1.SelectedItem = hraw(181) Or hRBComboBox1.SelectedItem = hraw(192) Then
                            ' Next(0, 3) gives 0, 1 or 2.
                            Runtype.SelectedIndex = Dice.Next(0, 3)
                        Else
                            ' Setting SelectedIndex past the last item throws, so the count is
                            ' checked before using index 3.
                            If Runtype.Items.Count < 4 Then
                                Runtype.SelectedIndex = 0
                            Else
                                Runtype.SelectedIndex = 3
                            End If
                        End If
                    Else
                        ' A carrier named in hraw(411) or hraw(412) gets the same count-guarded
                        ' index as any other non-receiver.
                        If Runtype.Items.Count < 4 Then
                            Runtype.SelectedIndex = 0
                        Else
                            Runtype.SelectedIndex = 3
                        End If
                    End If
                Else  'passes

                    ' Rolls 91 to 100 use index 0.
                    Runtype.SelectedIndex = 0
                End If
            Else  'not fdc inbounds
                ' Outside 1-yard situations, Inbounds always gives index 0.
                Runtype.SelectedIndex = 0
            End If
        ElseIf OutofBounds.Checked = True Then
            ' Out of bounds: rolls 1 to 80 give index 2 and 81 to 100 give index 1. The 1-yard
            ' rules don't apply here.
            If fdpassdice <= 80 Then
                ' Rolls 1 to 80 are 80% of outcomes.
                Runtype.SelectedIndex = 2
            Else
                Runtype.SelectedIndex = 1
            End If
        Else
            ' With neither box checked, 1-yard situations use the same carrier rule on rolls 1 to
            ' 82.
            If Distance = 1 Or yardline = 1 Then
                If fdpassdice <= 82 Then
                    ' The same three-way carrier test as in the Inbounds branch, on a smaller
                    ' share of rolls.
                    If hRBComboBox1.SelectedItem <> hraw(411) And hRBComboBox1.SelectedItem <> hraw(412) Then
                        If hRBComboBox1.SelectedItem = hraw(115) Or hRBComboBox1.SelectedItem = hraw(126) Or hRBComboBox1.SelectedItem = hraw(137) Or hRBComboBox1.SelectedItem = hraw(148) Or hRBComboBox1.SelectedItem = hraw(159) Or hRBComboBox1.SelectedItem = hraw(170) Or hRBComboBox1.SelectedItem = hraw(181) Or hRBComboBox1.SelectedItem = hraw(192) Then
                            ' Next(0, 3) gives 0, 1 or 2.
                            Runtype.SelectedIndex = Dice.Next(0, 3)
                        Else
                            ' The list must hold a fourth item for index 3, so the count is
                            ' checked first.
                            If Runtype.Items.Count < 4 Then
                                Runtype.SelectedIndex = 0
                            Else
                                Runtype.SelectedIndex = 3
                            End If
                        End If
                    Else
                        If Runtype.Items.Count < 4 Then
                            Runtype.SelectedIndex = 0
                        Else
                            Runtype.SelectedIndex = 3
                        End If
                    End If
                Else  'passes
                    ' The remaining rolls split evenly: 83 to 88 give index 0, 89 to 94 index 1,
                    ' and 95 to 100 index 2, 6% each.
                    If fdpassdice <= 88 Then
                        Runtype.SelectedIndex = 0
                    ElseIf fdpassdice <= 94 Then
                        Runtype.SelectedIndex = 1
                    Else
                        Runtype.SelectedIndex = 2
                    End If
                End If
            Else  'not fdc
                ' Rolls 1 to 34 give index 0, 35 to 68 index 1, and 69 to 100 index 2, so 34%, 34%
                ' and 32%.
                If fdpassdice <= 34 Then
                    Runtype.SelectedIndex = 0
                ElseIf fdpassdice <= 68 Then
                    Runtype.SelectedIndex = 1
                Else
                    Runtype.SelectedIndex = 2
                End If
            End If
        End If
        ' Applied last, so it overrides every choice above. On first or second down with yardline
        ' above 97, index 0 is forced unless OutofBounds is checked.
        If Down < 3 And yardline > 97 And OutofBounds.Checked = False Then
            ' Example: second down at yardline 98 with Inbounds checked ends at index 0 even when
            ' a receiver drew index 2 above.
            Runtype.SelectedIndex = 0
        End If

        ' Called directly with no sender or event arguments. It runs after the carrier and run
        ' type are set, so the play starts with them.
        Vr1_Click(Nothing, Nothing)
    End Sub

End Class
