Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes all four team ratings from the starter boxes and the roster rating boxes, then
    ''' writes them to DPR, DRR, ORR and OPR. Every total is a local that starts at zero, so the
    ''' same form state always gives the same output.
    ''' </summary>
    Public Sub CalcRatings()
        ' The four defensive sums start at zero on each call and are later divided in place. After
        ' the averaging step, ToPStop and ToLPow hold the final DPR and DRR values, not sums.
        Dim ToPRush As Integer = 0
        ' ToPPass and ToPRush never reach a label themselves. They are folded into ToPStop and
        ' ToLPow at reduced weight: divided by 7 or 8, and by 4.
        Dim ToPPass As Integer = 0
        Dim ToPStop As Integer = 0
        Dim ToLPow As Integer = 0
        ' The offensive sums are kept apart from the defensive ones, and nothing computed for DPR
        ' or DRR feeds ORR or OPR.
        Dim MrPV As Decimal
        Dim MrRR As Decimal
        ' In every branch that adds ratings, MrCounterP gains 6 for the QB slot and 1 per receiver
        ' slot. MrCounterR gains 1 for the QB slot and 2 per RB slot.
        Dim MrCounterP As Integer
        Dim MrCounterR As Integer

        ' "(none)" adds the contribution of a player rated 70 in every field, scaled by the same
        ' weights: 350 = 70 * 5, and 70 for blitz and run.
        If DBstarter1.Text <> "(none)" Then
            ' Cases are tried in order and the first matching name wins, so if two roster rows
            ' share a name, the lower-numbered row's ratings are used. Nothing stops the same
            ' player from being named in two starter slots; he is then counted once per slot.
            Select Case DBstarter1.Text
                ' Any starter label that is not "(none)" enters the Select, including an empty
                ' one. An empty label then matches the first empty DB name box, if there is one,
                ' and uses that row's ratings. The same holds for every slot below.
                Case DB1name.Text
                    ' DB weights are pass * 5 into ToPStop, blitz * 1 into ToPPass and run * 1
                    ' into ToPRush. CInt turns an empty selection into 0 and throws
                    ' InvalidCastException on a non-numeric item.
                    ToPStop += CInt(DB1pass.SelectedItem) * 5
                    ' Blitz feeds ToPPass, which enters DPR only after division by 7 or 8. A DB's
                    ' blitz point is therefore worth about 1/35 to 1/40 of a pass point in the
                    ' sum.
                    ToPPass += CInt(DB1blitz.SelectedItem)
                    ' ToPRush enters DRR only after division by 4. A DB's run rating thus counts
                    ' with weight 0.25 in DRR, against 2 for a linebacker and 3 for a lineman.
                    ToPRush += CInt(DB1run.SelectedItem)
                ' Each later Case repeats the same three weights for the next roster row, reading
                ' different controls. A weight change must be made in all six rows and in all four
                ' DB slots.
                Case DB2name.Text
                    ToPStop += CInt(DB2pass.SelectedItem) * 5
                    ToPPass += CInt(DB2blitz.SelectedItem)
                    ToPRush += CInt(DB2run.SelectedItem)
                Case DB3name.Text
                    ToPStop += CInt(DB3pass.SelectedItem) * 5
                    ToPPass += CInt(DB3blitz.SelectedItem)
                    ToPRush += CInt(DB3run.SelectedItem)
                Case DB4name.Text
                    ToPStop += CInt(DB4pass.SelectedItem) * 5
                    ToPPass += CInt(DB4blitz.SelectedItem)
                    ToPRush += CInt(DB4run.SelectedItem)
                Case DB5name.Text
                    ToPStop += CInt(DB5pass.SelectedItem) * 5
                    ToPPass += CInt(DB5blitz.SelectedItem)
                    ToPRush += CInt(DB5run.SelectedItem)
                Case DB6name.Text
                    ToPStop += CInt(DB6pass.SelectedItem) * 5
                    ToPPass += CInt(DB6blitz.SelectedItem)
                    ' For example, a DB6 with pass 90, blitz 60 and run 75 adds 450 to ToPStop, 60
                    ' to ToPPass and 75 to ToPRush.
                    ToPRush += CInt(DB6run.SelectedItem)
                ' A name that matches no roster row adds nothing at all. That lowers the total
                ' further than "(none)", which adds the average.
                Case Else
            End Select
        Else
            ' Only a label whose text equals "(none)" reaches this branch. An empty label goes
            ' through the Select above instead.
            ToPStop += 350
            ToPPass += 70
            ToPRush += 70
        End If
        ' The second DB slot uses the same weights and fallbacks as the first.
        If DBstarter2.Text <> "(none)" Then
            ' Every DB slot uses the same weights, so swapping two DB starters leaves the totals
            ' unchanged.
            Select Case DBstarter2.Text
                Case DB1name.Text
                    ToPStop += CInt(DB1pass.SelectedItem) * 5
                    ToPPass += CInt(DB1blitz.SelectedItem)
                    ToPRush += CInt(DB1run.SelectedItem)
                Case DB2name.Text
                    ToPStop += CInt(DB2pass.SelectedItem) * 5
                    ToPPass += CInt(DB2blitz.SelectedItem)
                    ToPRush += CInt(DB2run.SelectedItem)
                Case DB3name.Text
                    ToPStop += CInt(DB3pass.SelectedItem) * 5
                    ToPPass += CInt(DB3blitz.SelectedItem)
                    ToPRush += CInt(DB3run.SelectedItem)
                Case DB4name.Text
                    ToPStop += CInt(DB4pass.SelectedItem) * 5
                    ToPPass += CInt(DB4blitz.SelectedItem)
                    ToPRush += CInt(DB4run.SelectedItem)
                Case DB5name.Text
                    ToPStop += CInt(DB5pass.SelectedItem) * 5
                    ToPPass += CInt(DB5blitz.SelectedItem)
                    ToPRush += CInt(DB5run.SelectedItem)
                Case DB6name.Text
                    ToPStop += CInt(DB6pass.SelectedItem) * 5
                    ToPPass += CInt(DB6blitz.SelectedItem)
                    ToPRush += CInt(DB6run.SelectedItem)
                Case Else
            End Select
        Else
            ' An empty second slot adds the same 350, 70 and 70 as the first.
            ToPStop += 350
            ToPPass += 70
            ToPRush += 70
        End If
        ' With all three ratings at 100, a DB in this slot adds 500, 100 and 100, against 350, 70
        ' and 70 for "(none)".
        If DBstarter3.Text <> "(none)" Then
            Select Case DBstarter3.Text
                Case DB1name.Text
                    ToPStop += CInt(DB1pass.SelectedItem) * 5
                    ToPPass += CInt(DB1blitz.SelectedItem)
                    ToPRush += CInt(DB1run.SelectedItem)
                Case DB2name.Text
                    ToPStop += CInt(DB2pass.SelectedItem) * 5
                    ToPPass += CInt(DB2blitz.SelectedItem)
                    ToPRush += CInt(DB2run.SelectedItem)
                Case DB3name.Text
                    ToPStop += CInt(DB3pass.SelectedItem) * 5
                    ToPPass += CInt(DB3blitz.SelectedItem)
                    ToPRush += CInt(DB3run.SelectedItem)
                Case DB4name.Text
                    ToPStop += CInt(DB4pass.SelectedItem) * 5
                    ToPPass += CInt(DB4blitz.SelectedItem)
                    ToPRush += CInt(DB4run.SelectedItem)
                Case DB5name.Text
                    ToPStop += CInt(DB5pass.SelectedItem) * 5
                    ToPPass += CInt(DB5blitz.SelectedItem)
                    ToPRush += CInt(DB5run.SelectedItem)
                Case DB6name.Text
                    ToPStop += CInt(DB6pass.SelectedItem) * 5
                    ToPPass += CInt(DB6blitz.SelectedItem)
                    ToPRush += CInt(DB6run.SelectedItem)
                Case Else
            End Select
        Else
            ToPStop += 350
            ToPPass += 70
            ToPRush += 70
        End If
        ' Unlike the fourth LB and DL slots below, the fourth DB slot is counted whatever
        ' defpstyle shows, which is why both DPR formulas assume four DBs.
        If DBstarter4.Text <> "(none)" Then
            Select Case DBstarter4.Text
                Case DB1name.Text
                    ToPStop += CInt(DB1pass.SelectedItem) * 5
                    ToPPass += CInt(DB1blitz.SelectedItem)
                    ToPRush += CInt(DB1run.SelectedItem)
                Case DB2name.Text
                    ToPStop += CInt(DB2pass.SelectedItem) * 5
                    ToPPass += CInt(DB2blitz.SelectedItem)
                    ToPRush += CInt(DB2run.SelectedItem)
                Case DB3name.Text
                    ToPStop += CInt(DB3pass.SelectedItem) * 5
                    ToPPass += CInt(DB3blitz.SelectedItem)
                    ToPRush += CInt(DB3run.SelectedItem)
                Case DB4name.Text
                    ToPStop += CInt(DB4pass.SelectedItem) * 5
                    ToPPass += CInt(DB4blitz.SelectedItem)
                    ToPRush += CInt(DB4run.SelectedItem)
                Case DB5name.Text
                    ToPStop += CInt(DB5pass.SelectedItem) * 5
                    ToPPass += CInt(DB5blitz.SelectedItem)
                    ToPRush += CInt(DB5run.SelectedItem)
                Case DB6name.Text
                    ToPStop += CInt(DB6pass.SelectedItem) * 5
                    ToPPass += CInt(DB6blitz.SelectedItem)
                    ToPRush += CInt(DB6run.SelectedItem)
                Case Else
            End Select
        Else
            ' This empty-slot average is added under every defpstyle value.
            ToPStop += 350
            ToPPass += 70
            ToPRush += 70
        End If
        ' LB weights are pass * 2 and blitz * 2, both into ToPStop, and run * 2 into ToLPow. The
        ' empty values follow from a 70 rating: 280 = 70 * 4 and 140 = 70 * 2.
        If LBstarter1.Text <> "(none)" Then
            ' A linebacker's pass and blitz ratings both go into ToPStop at weight 2, so an LB
            ' puts 4 weight points into DPR against 5 for a DB.
            Select Case LBstarter1.Text
                Case LB1name.Text
                    ToPStop += CInt(LB1pass.SelectedItem) * 2
                    ToPStop += CInt(LB1blitz.SelectedItem) * 2
                    ' ToLPow gathers the run ratings for DRR. The LB run weight of 2 sits between
                    ' the DB's 0.25 and the lineman's 3.
                    ToLPow += CInt(LB1run.SelectedItem) * 2
                Case LB2name.Text
                    ToPStop += CInt(LB2pass.SelectedItem) * 2
                    ToPStop += CInt(LB2blitz.SelectedItem) * 2
                    ToLPow += CInt(LB2run.SelectedItem) * 2
                Case LB3name.Text
                    ToPStop += CInt(LB3pass.SelectedItem) * 2
                    ToPStop += CInt(LB3blitz.SelectedItem) * 2
                    ToLPow += CInt(LB3run.SelectedItem) * 2
                Case LB4name.Text
                    ToPStop += CInt(LB4pass.SelectedItem) * 2
                    ToPStop += CInt(LB4blitz.SelectedItem) * 2
                    ToLPow += CInt(LB4run.SelectedItem) * 2
                Case LB5name.Text
                    ToPStop += CInt(LB5pass.SelectedItem) * 2
                    ToPStop += CInt(LB5blitz.SelectedItem) * 2
                    ToLPow += CInt(LB5run.SelectedItem) * 2
                Case LB6name.Text
                    ToPStop += CInt(LB6pass.SelectedItem) * 2
                    ToPStop += CInt(LB6blitz.SelectedItem) * 2
                    ToLPow += CInt(LB6run.SelectedItem) * 2
                ' An unmatched LB name adds nothing to either sum. With the other starters at 70,
                ' it lowers DPR and DRR before the clamp.
                Case Else
            End Select
        Else
            ' This is the average for the four ToPStop weight points of a linebacker. An LB adds
            ' nothing to ToPPass or ToPRush.
            ToPStop += 280
            ToLPow += 140
        End If
        If LBstarter2.Text <> "(none)" Then
            ' The second LB slot uses the same weights, and the same player named here and in the
            ' first slot is counted twice.
            Select Case LBstarter2.Text
                Case LB1name.Text
                    ToPStop += CInt(LB1pass.SelectedItem) * 2
                    ToPStop += CInt(LB1blitz.SelectedItem) * 2
                    ToLPow += CInt(LB1run.SelectedItem) * 2
                Case LB2name.Text
                    ToPStop += CInt(LB2pass.SelectedItem) * 2
                    ToPStop += CInt(LB2blitz.SelectedItem) * 2
                    ToLPow += CInt(LB2run.SelectedItem) * 2
                Case LB3name.Text
                    ToPStop += CInt(LB3pass.SelectedItem) * 2
                    ToPStop += CInt(LB3blitz.SelectedItem) * 2
                    ToLPow += CInt(LB3run.SelectedItem) * 2
                Case LB4name.Text
                    ToPStop += CInt(LB4pass.SelectedItem) * 2
                    ToPStop += CInt(LB4blitz.SelectedItem) * 2
                    ToLPow += CInt(LB4run.SelectedItem) * 2
                Case LB5name.Text
                    ToPStop += CInt(LB5pass.SelectedItem) * 2
                    ToPStop += CInt(LB5blitz.SelectedItem) * 2
                    ToLPow += CInt(LB5run.SelectedItem) * 2
                Case LB6name.Text
                    ToPStop += CInt(LB6pass.SelectedItem) * 2
                    ToPStop += CInt(LB6blitz.SelectedItem) * 2
                    ' For example, an LB6 with pass 80, blitz 70 and run 90 adds 160 + 140 = 300
                    ' to ToPStop and 180 to ToLPow.
                    ToLPow += CInt(LB6run.SelectedItem) * 2
                Case Else
            End Select
        Else
            ' Same 280 and 140 average as the first slot.
            ToPStop += 280
            ToLPow += 140
        End If
        If LBstarter3.Text <> "(none)" Then
            ' The third LB slot is always counted, like the first two.
            Select Case LBstarter3.Text
                Case LB1name.Text
                    ToPStop += CInt(LB1pass.SelectedItem) * 2
                    ToPStop += CInt(LB1blitz.SelectedItem) * 2
                    ToLPow += CInt(LB1run.SelectedItem) * 2
                Case LB2name.Text
                    ToPStop += CInt(LB2pass.SelectedItem) * 2
                    ToPStop += CInt(LB2blitz.SelectedItem) * 2
                    ToLPow += CInt(LB2run.SelectedItem) * 2
                Case LB3name.Text
                    ToPStop += CInt(LB3pass.SelectedItem) * 2
                    ToPStop += CInt(LB3blitz.SelectedItem) * 2
                    ToLPow += CInt(LB3run.SelectedItem) * 2
                Case LB4name.Text
                    ToPStop += CInt(LB4pass.SelectedItem) * 2
                    ToPStop += CInt(LB4blitz.SelectedItem) * 2
                    ToLPow += CInt(LB4run.SelectedItem) * 2
                Case LB5name.Text
                    ToPStop += CInt(LB5pass.SelectedItem) * 2
                    ToPStop += CInt(LB5blitz.SelectedItem) * 2
                    ToLPow += CInt(LB5run.SelectedItem) * 2
                Case LB6name.Text
                    ToPStop += CInt(LB6pass.SelectedItem) * 2
                    ToPStop += CInt(LB6blitz.SelectedItem) * 2
                    ToLPow += CInt(LB6run.SelectedItem) * 2
                Case Else
            End Select
        Else
            ToPStop += 280
            ToLPow += 140
        End If
        ' The fourth LB counts only when defpstyle index is 0. At any other index this slot adds
        ' nothing, not even the average, whatever LBstarter4 shows.
        If LBstarter4.Text <> "(none)" And defpstyle.SelectedIndex = 0 Then
            ' Reached only when defpstyle index is 0 and the label is not "(none)". At index 1 the
            ' label is ignored even when it names a player.
            Select Case LBstarter4.Text
                Case LB1name.Text
                    ToPStop += CInt(LB1pass.SelectedItem) * 2
                    ToPStop += CInt(LB1blitz.SelectedItem) * 2
                    ToLPow += CInt(LB1run.SelectedItem) * 2
                Case LB2name.Text
                    ToPStop += CInt(LB2pass.SelectedItem) * 2
                    ToPStop += CInt(LB2blitz.SelectedItem) * 2
                    ToLPow += CInt(LB2run.SelectedItem) * 2
                Case LB3name.Text
                    ToPStop += CInt(LB3pass.SelectedItem) * 2
                    ToPStop += CInt(LB3blitz.SelectedItem) * 2
                    ToLPow += CInt(LB3run.SelectedItem) * 2
                Case LB4name.Text
                    ToPStop += CInt(LB4pass.SelectedItem) * 2
                    ToPStop += CInt(LB4blitz.SelectedItem) * 2
                    ToLPow += CInt(LB4run.SelectedItem) * 2
                Case LB5name.Text
                    ToPStop += CInt(LB5pass.SelectedItem) * 2
                    ToPStop += CInt(LB5blitz.SelectedItem) * 2
                    ToLPow += CInt(LB5run.SelectedItem) * 2
                Case LB6name.Text
                    ToPStop += CInt(LB6pass.SelectedItem) * 2
                    ToPStop += CInt(LB6blitz.SelectedItem) * 2
                    ToLPow += CInt(LB6run.SelectedItem) * 2
                Case Else
            End Select
        ElseIf LBstarter4.Text = "(none)" And defpstyle.SelectedIndex = 0 Then
            ' The ElseIf repeats the index test, so an empty fourth LB adds the average only under
            ' index 0 and nothing otherwise.
            ToPStop += 280
            ToLPow += 140
        End If
        ' DL weights are pass * 1 into ToPPass, which is later scaled down by 7 or 8, blitz * 1
        ' into ToPStop, and run * 3 into ToLPow.
        If DLstarter1.Text <> "(none)" Then
            ' A lineman's blitz goes straight into ToPStop at weight 1, while his pass rating goes
            ' through ToPPass. For a DL, blitz therefore outweighs pass in DPR by 7 or 8 to 1.
            Select Case DLstarter1.Text
                Case DL1name.Text
                    ToPPass += CInt(DL1pass.SelectedItem)
                    ToPStop += CInt(DL1blitz.SelectedItem)
                    ' For example, a DL1 with pass 90, blitz 60 and run 80 adds 90 to ToPPass, 60
                    ' to ToPStop and 240 to ToLPow.
                    ToLPow += CInt(DL1run.SelectedItem) * 3
                Case DL2name.Text
                    ToPPass += CInt(DL2pass.SelectedItem)
                    ToPStop += CInt(DL2blitz.SelectedItem)
                    ToLPow += CInt(DL2run.SelectedItem) * 3
                Case DL3name.Text
                    ToPPass += CInt(DL3pass.SelectedItem)
                    ToPStop += CInt(DL3blitz.SelectedItem)
                    ToLPow += CInt(DL3run.SelectedItem) * 3
                Case DL4name.Text
                    ToPPass += CInt(DL4pass.SelectedItem)
                    ToPStop += CInt(DL4blitz.SelectedItem)
                    ToLPow += CInt(DL4run.SelectedItem) * 3
                Case DL5name.Text
                    ToPPass += CInt(DL5pass.SelectedItem)
                    ToPStop += CInt(DL5blitz.SelectedItem)
                    ToLPow += CInt(DL5run.SelectedItem) * 3
                Case DL6name.Text
                    ToPPass += CInt(DL6pass.SelectedItem)
                    ToPStop += CInt(DL6blitz.SelectedItem)
                    ToLPow += CInt(DL6run.SelectedItem) * 3
                Case Else
            End Select
        Else
            ' 210 = 70 * 3 matches the run weight of a filled DL slot.
            ToPPass += 70
            ' The 70 into ToPStop is one blitz-weight point of the average.
            ToPStop += 70
            ToLPow += 210
        End If
        ' The second DL slot is counted under every defpstyle value.
        If DLstarter2.Text <> "(none)" Then
            Select Case DLstarter2.Text
                Case DL1name.Text
                    ToPPass += CInt(DL1pass.SelectedItem)
                    ToPStop += CInt(DL1blitz.SelectedItem)
                    ToLPow += CInt(DL1run.SelectedItem) * 3
                Case DL2name.Text
                    ToPPass += CInt(DL2pass.SelectedItem)
                    ToPStop += CInt(DL2blitz.SelectedItem)
                    ToLPow += CInt(DL2run.SelectedItem) * 3
                Case DL3name.Text
                    ToPPass += CInt(DL3pass.SelectedItem)
                    ToPStop += CInt(DL3blitz.SelectedItem)
                    ToLPow += CInt(DL3run.SelectedItem) * 3
                Case DL4name.Text
                    ToPPass += CInt(DL4pass.SelectedItem)
                    ToPStop += CInt(DL4blitz.SelectedItem)
                    ToLPow += CInt(DL4run.SelectedItem) * 3
                Case DL5name.Text
                    ToPPass += CInt(DL5pass.SelectedItem)
                    ToPStop += CInt(DL5blitz.SelectedItem)
                    ToLPow += CInt(DL5run.SelectedItem) * 3
                Case DL6name.Text
                    ToPPass += CInt(DL6pass.SelectedItem)
                    ToPStop += CInt(DL6blitz.SelectedItem)
                    ToLPow += CInt(DL6run.SelectedItem) * 3
                Case Else
            End Select
        Else
            ToPPass += 70
            ToPStop += 70
            ToLPow += 210
        End If
        ' Third DL slot, with the same weights and fallbacks. Together with the first two, it
        ' gives the three linemen that both formulas count on.
        If DLstarter3.Text <> "(none)" Then
            Select Case DLstarter3.Text
                Case DL1name.Text
                    ToPPass += CInt(DL1pass.SelectedItem)
                    ToPStop += CInt(DL1blitz.SelectedItem)
                    ToLPow += CInt(DL1run.SelectedItem) * 3
                Case DL2name.Text
                    ToPPass += CInt(DL2pass.SelectedItem)
                    ToPStop += CInt(DL2blitz.SelectedItem)
                    ToLPow += CInt(DL2run.SelectedItem) * 3
                Case DL3name.Text
                    ToPPass += CInt(DL3pass.SelectedItem)
                    ToPStop += CInt(DL3blitz.SelectedItem)
                    ToLPow += CInt(DL3run.SelectedItem) * 3
                Case DL4name.Text
                    ToPPass += CInt(DL4pass.SelectedItem)
                    ToPStop += CInt(DL4blitz.SelectedItem)
                    ToLPow += CInt(DL4run.SelectedItem) * 3
                Case DL5name.Text
                    ToPPass += CInt(DL5pass.SelectedItem)
                    ToPStop += CInt(DL5blitz.SelectedItem)
                    ToLPow += CInt(DL5run.SelectedItem) * 3
                Case DL6name.Text
                    ToPPass += CInt(DL6pass.SelectedItem)
                    ToPStop += CInt(DL6blitz.SelectedItem)
                    ToLPow += CInt(DL6run.SelectedItem) * 3
                Case Else
            End Select
        Else
            ToPPass += 70
            ToPStop += 70
            ToLPow += 210
        End If
        ' The fourth DL counts only when defpstyle index is 1, the reverse of the fourth LB. So
        ' exactly one of the two fourth slots contributes, and neither does if the index is
        ' anything other than 0 or 1.
        If DLstarter4.Text <> "(none)" And defpstyle.SelectedIndex = 1 Then
            ' Reached only when defpstyle index is 1 and the label is not "(none)".
            Select Case DLstarter4.Text
                Case DL1name.Text
                    ToPPass += CInt(DL1pass.SelectedItem)
                    ToPStop += CInt(DL1blitz.SelectedItem)
                    ToLPow += CInt(DL1run.SelectedItem) * 3
                Case DL2name.Text
                    ToPPass += CInt(DL2pass.SelectedItem)
                    ToPStop += CInt(DL2blitz.SelectedItem)
                    ToLPow += CInt(DL2run.SelectedItem) * 3
                Case DL3name.Text
                    ToPPass += CInt(DL3pass.SelectedItem)
                    ToPStop += CInt(DL3blitz.SelectedItem)
                    ToLPow += CInt(DL3run.SelectedItem) * 3
                Case DL4name.Text
                    ToPPass += CInt(DL4pass.SelectedItem)
                    ToPStop += CInt(DL4blitz.SelectedItem)
                    ToLPow += CInt(DL4run.SelectedItem) * 3
                Case DL5name.Text
                    ToPPass += CInt(DL5pass.SelectedItem)
                    ToPStop += CInt(DL5blitz.SelectedItem)
                    ToLPow += CInt(DL5run.SelectedItem) * 3
                Case DL6name.Text
                    ToPPass += CInt(DL6pass.SelectedItem)
                    ToPStop += CInt(DL6blitz.SelectedItem)
                    ToLPow += CInt(DL6run.SelectedItem) * 3
                Case Else
            End Select
        ElseIf DLstarter4.Text = "(none)" And defpstyle.SelectedIndex = 1 Then
            ' As with the fourth LB, this average is added only under defpstyle index 1.
            ToPPass += 70
            ToPStop += 70
            ToLPow += 210
        End If
        ' The baseline of 70 only holds when index 0 here is paired with defpstyle index 0, and 1
        ' with 1. A mismatch shifts the result. For example, the all-70 lineup of four LB and
        ' three DL under the second formula gives (2730 + 61.25) / 37, which rounds to 75.
        If baseDstarters.SelectedIndex = 0 Then
            ' With four DB, four LB and three DL starters all rated 70, ToPStop is 4*350 + 4*280 +
            ' 3*70 = 2730 and ToPPass is 4*70 + 3*70 = 490. Then (2730 + 490 / 7) / 40 = 2800 / 40
            ' = 70, so these divisors map an all-average lineup to exactly 70.
            ToPStop = CInt((ToPStop + (ToPPass / 7)) / 40)
            ' For the same lineup, ToLPow is 4*140 + 3*210 = 1190 and ToPRush is 4*70 = 280. Then
            ' (1190 + 280 / 4) / 18 = 1260 / 18 = 70. Changing a weight above means recomputing
            ' this divisor.
            ToLPow = CInt((ToLPow + (ToPRush / 4)) / 18)
        Else
            ' With four DB, three LB and four DL starters all rated 70, ToPStop is 1400 + 840 +
            ' 280 = 2520 and ToPPass is 280 + 280 = 560. Then (2520 + 560 / 8) / 37 = 2590 / 37 =
            ' 70.
            ToPStop = CInt((ToPStop + (ToPPass / 8)) / 37)
            ' For the same lineup, ToLPow is 3*140 + 4*210 = 1260 and ToPRush is 280. Then (1260 +
            ' 280 / 4) / 19 = 1330 / 19 = 70.
            ToLPow = CInt((ToLPow + (ToPRush / 4)) / 19)
        End If
        ' The clamp comes after rounding, so the displayed value is always a whole number from 70
        ' to 100. This single-line form parses as a nested If, so only one bound applies.
        If ToPStop < 70 Then ToPStop = 70 Else If ToPStop > 100 Then ToPStop = 100
        ' With baseDstarters and defpstyle both at index 0, four DBs rated pass 80 and otherwise
        ' 70, and every other starter at 70, give ToPStop 2930 and ToPPass 490. DPR is then (2930
        ' + 70) / 40 = 75, while DRR stays at (1190 + 70) / 18 = 70. An unmatched name or a rating
        ' below 70 drops either value under 70, and the clamp reports 70.
        If ToLPow < 70 Then ToLPow = 70 Else If ToLPow > 100 Then ToLPow = 100
        ' Assigning an Integer to Text relies on implicit conversion to String, so this file needs
        ' Option Strict Off.
        DPR.Text = ToPStop
        ' Both defensive labels are written before the offensive part runs. An
        ' InvalidCastException from a non-numeric rating below therefore leaves DPR and DRR
        ' updated, while ORR and OPR keep their previous values.
        DRR.Text = ToLPow

        '********************************************************************
        '********************************************************************
        '*********************      RUNNING OFFENSE    **********************
        '********************************************************************
        '********************************************************************

        MrPV = 0
        ' Totals are reset before the offensive part. MrPV and MrRR are Decimal so that the later
        ' division keeps its fraction until Math.Round.
        MrRR = 0
        ' The counters are reset along with the totals.
        MrCounterP = 0
        MrCounterR = 0

        ' QB weights are pass * 6 into MrPV and run * 1 into MrRR. 420 = 70 * 6 is the empty-slot
        ' value for the pass weight.
        If QBstarter1.Text <> "(none)" Then
            ' Only the four QB rows are searched. A running back or receiver named here matches
            ' nothing and adds neither pass nor run weight.
            Select Case QBstarter1.Text
                Case QB1name.Text
                    MrCounterP = MrCounterP + 6
                    ' For example, a QB1 pass rating of 85 adds 510 to MrPV. The QB pass weight of
                    ' 6 is half of the divisor 12.
                    MrPV = MrPV + CInt(QB1pass.SelectedItem) * 6
                    ' The QB run rating enters MrRR at weight 1, one seventh of the run average.
                    MrRR = MrRR + CInt(QB1run.SelectedItem)
                    MrCounterR = MrCounterR + 1
                Case QB2name.Text
                    MrCounterP = MrCounterP + 6
                    MrPV = MrPV + CInt(QB2pass.SelectedItem) * 6
                    MrRR = MrRR + CInt(QB2run.SelectedItem)
                    MrCounterR = MrCounterR + 1
                Case QB3name.Text
                    MrCounterP = MrCounterP + 6
                    MrPV = MrPV + CInt(QB3pass.SelectedItem) * 6
                    MrRR = MrRR + CInt(QB3run.SelectedItem)
                    MrCounterR = MrCounterR + 1
                Case QB4name.Text
                    MrCounterP = MrCounterP + 6
                    MrPV = MrPV + CInt(QB4pass.SelectedItem) * 6
                    MrRR = MrRR + CInt(QB4run.SelectedItem)
                    MrCounterR = MrCounterR + 1
                Case Else
            End Select
        Else
            MrCounterP = MrCounterP + 6
            MrPV = MrPV + 420
            ' An empty QB slot counts as 70 for run at weight 1.
            MrRR = MrRR + 70
            MrCounterR = MrCounterR + 1
        End If
        ' The first RB slot weighs run * 4. It also accepts receiver names, and RB names are
        ' checked first, so a name shared by an RB row and a WR row takes the RB row's rating
        ' here.
        If RBstarter1.Text <> "(none)" Then
            Select Case RBstarter1.Text
                Case RB1name.Text
                    ' For example, an RB1 run rating of 80 adds 320, so the first back carries 4
                    ' of the 7 run weight points.
                    MrRR = MrRR + CInt(RB1run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case RB2name.Text
                    MrRR = MrRR + CInt(RB2run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case RB3name.Text
                    MrRR = MrRR + CInt(RB3run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case RB4name.Text
                    MrRR = MrRR + CInt(RB4run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case RB5name.Text
                    MrRR = MrRR + CInt(RB5run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                ' WR rows are reached only after all five RB rows fail to match. A receiver placed
                ' here is weighted by his run rating, like a back.
                Case WR1name.Text
                    MrRR = MrRR + CInt(WR1run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case WR2name.Text
                    MrRR = MrRR + CInt(WR2run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case WR3name.Text
                    MrRR = MrRR + CInt(WR3run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case WR4name.Text
                    MrRR = MrRR + CInt(WR4run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case WR5name.Text
                    MrRR = MrRR + CInt(WR5run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case WR6name.Text
                    MrRR = MrRR + CInt(WR6run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case WR7name.Text
                    MrRR = MrRR + CInt(WR7run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case WR8name.Text
                    MrRR = MrRR + CInt(WR8run.SelectedItem) * 4
                    MrCounterR = MrCounterR + 2
                Case Else
            End Select
        Else
            ' An empty first RB slot adds 280 = 70 * 4, which keeps the run average at 70 when the
            ' other slots are at 70.
            MrRR = MrRR + 280
            MrCounterR = MrCounterR + 2
        End If
        ' The second RB slot weighs run * 2, half of the first slot. It accepts the same RB and WR
        ' names in the same order.
        If RBstarter2.Text <> "(none)" Then
            Select Case RBstarter2.Text
                Case RB1name.Text
                    ' For example, a second back with run 75 adds 150.
                    MrRR = MrRR + CInt(RB1run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case RB2name.Text
                    MrRR = MrRR + CInt(RB2run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case RB3name.Text
                    MrRR = MrRR + CInt(RB3run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case RB4name.Text
                    MrRR = MrRR + CInt(RB4run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case RB5name.Text
                    MrRR = MrRR + CInt(RB5run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                ' Receivers are accepted here as well, after the RB rows, as in the first slot.
                Case WR1name.Text
                    MrRR = MrRR + CInt(WR1run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case WR2name.Text
                    MrRR = MrRR + CInt(WR2run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case WR3name.Text
                    MrRR = MrRR + CInt(WR3run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case WR4name.Text
                    MrRR = MrRR + CInt(WR4run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case WR5name.Text
                    MrRR = MrRR + CInt(WR5run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case WR6name.Text
                    MrRR = MrRR + CInt(WR6run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case WR7name.Text
                    MrRR = MrRR + CInt(WR7run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case WR8name.Text
                    MrRR = MrRR + CInt(WR8run.SelectedItem) * 2
                    MrCounterR = MrCounterR + 2
                Case Else
            End Select
        Else
            ' An empty second RB slot adds 140 = 70 * 2.
            MrRR = MrRR + 140
            MrCounterR = MrCounterR + 2
        End If
        ' The first receiver slot weighs recrat * 3, and 210 = 70 * 3. WR names are checked before
        ' RB names here, the reverse of the RB slots, so a shared name resolves to the WR row.
        If WRstarter1.Text <> "(none)" Then
            Select Case WRstarter1.Text
                Case WR1name.Text
                    MrCounterP = MrCounterP + 1
                    ' For example, a WR1 with recrat 90 in the first slot adds 270.
                    MrPV = MrPV + CInt(WR1recrat.SelectedItem) * 3
                Case WR2name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR2recrat.SelectedItem) * 3
                Case WR3name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR3recrat.SelectedItem) * 3
                Case WR4name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR4recrat.SelectedItem) * 3
                Case WR5name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR5recrat.SelectedItem) * 3
                Case WR6name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR6recrat.SelectedItem) * 3
                Case WR7name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR7recrat.SelectedItem) * 3
                Case WR8name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR8recrat.SelectedItem) * 3
                ' RB rows come after all eight WR rows, so a back is graded here by his recrat
                ' only when no receiver shares his name.
                Case RB1name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB1recrat.SelectedItem) * 3
                Case RB2name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB2recrat.SelectedItem) * 3
                Case RB3name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB3recrat.SelectedItem) * 3
                Case RB4name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB4recrat.SelectedItem) * 3
                Case RB5name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB5recrat.SelectedItem) * 3
                Case Else
            End Select
        Else
            MrCounterP = MrCounterP + 1
            MrPV = MrPV + 210
        End If
        ' The second receiver slot weighs recrat * 2, and 140 = 70 * 2.
        If WRstarter2.Text <> "(none)" Then
            ' The second receiver slot accepts the same WR and then RB names, in the same order.
            Select Case WRstarter2.Text
                Case WR1name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR1recrat.SelectedItem) * 2
                Case WR2name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR2recrat.SelectedItem) * 2
                Case WR3name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR3recrat.SelectedItem) * 2
                Case WR4name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR4recrat.SelectedItem) * 2
                Case WR5name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR5recrat.SelectedItem) * 2
                Case WR6name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR6recrat.SelectedItem) * 2
                Case WR7name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR7recrat.SelectedItem) * 2
                Case WR8name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR8recrat.SelectedItem) * 2
                Case RB1name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB1recrat.SelectedItem) * 2
                Case RB2name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB2recrat.SelectedItem) * 2
                Case RB3name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB3recrat.SelectedItem) * 2
                Case RB4name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB4recrat.SelectedItem) * 2
                Case RB5name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB5recrat.SelectedItem) * 2
                Case Else
            End Select
        Else
            ' An empty second receiver slot adds 140.
            MrCounterP = MrCounterP + 1
            MrPV = MrPV + 140
        End If
        ' The third receiver slot weighs recrat * 1, so the receiver weights run 3, 2 and 1 by
        ' slot.
        If WRstarter3.Text <> "(none)" Then
            ' The third receiver slot uses the same name order as the first two.
            Select Case WRstarter3.Text
                Case WR1name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR1recrat.SelectedItem) * 1
                Case WR2name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR2recrat.SelectedItem) * 1
                Case WR3name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR3recrat.SelectedItem) * 1
                Case WR4name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR4recrat.SelectedItem) * 1
                Case WR5name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR5recrat.SelectedItem) * 1
                Case WR6name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR6recrat.SelectedItem) * 1
                Case WR7name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR7recrat.SelectedItem) * 1
                Case WR8name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(WR8recrat.SelectedItem) * 1
                Case RB1name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB1recrat.SelectedItem) * 1
                Case RB2name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB2recrat.SelectedItem) * 1
                Case RB3name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB3recrat.SelectedItem) * 1
                Case RB4name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB4recrat.SelectedItem) * 1
                Case RB5name.Text
                    MrCounterP = MrCounterP + 1
                    MrPV = MrPV + CInt(RB5recrat.SelectedItem) * 1
                Case Else
            End Select
        Else
            ' For a full lineup with QB pass 85 and receivers at 90, 80 and 70, MrPV is 510 + 270
            ' + 160 + 70 = 1010, and 1010 / 12 = 84.17, which rounds to 84.
            MrCounterP = MrCounterP + 1
            MrPV = MrPV + 70
        End If

        ' The divisor 7 equals the run weights 1 (QB) + 4 (RB1) + 2 (RB2). For example, 70 + 4*80
        ' + 2*75 = 540, and 540 / 7 = 77.14, which rounds to 77. An integer sum divided by 7 never
        ' lands exactly on .5, so no tie occurs here.
        MrRR = Math.Round(MrRR / 7)
        ' The divisor 12 equals the pass weights 6 (QB) + 3 + 2 + 1 (receivers). Math.Round on a
        ' Decimal rounds half to even, so 870 / 12 = 72.5 becomes 72. This averaging must come
        ' before the line adjustments, which add whole rating points rather than weighted sums.
        MrPV = Math.Round(MrPV / 12)


        ' Each of the five OL slots moves both offensive ratings by at most one point.
        ' SelectedIndex 0 adds one, index 2 subtracts one, and index 1 or no selection (-1)
        ' changes nothing. Across five slots the shift is from -5 to +5.
        If OLstarter1.Text <> "(none)" Then
            ' Only the eight OL rows are searched, and two rows with the same name are graded by
            ' the lower-numbered one.
            Select Case OLstarter1.Text
                Case OL1name.Text
                    ' The run grade is read by its position in the list, not by its text, so
                    ' reordering the items in the OL run and pass boxes changes the result.
                    If OL1run.SelectedIndex = 0 Then
                        ' For example, run grades at indices 0, 0, 1, 2 and 0 across the five
                        ' slots give +1 +1 +0 -1 +1 = +2 on MrRR.
                        MrRR = MrRR + 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    ' The pass grade is read separately from the run grade, so one lineman can
                    ' raise one rating and lower the other. For example, run index 0 with pass
                    ' index 2 gives MrRR +1 and MrPV -1.
                    If OL1pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                ' Each later Case applies the same two index tests to the next OL row's boxes.
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                ' A name that matches no OL row leaves both ratings unchanged, which is better
                ' than "(none)".
                Case Else
            End Select
        Else
            ' An empty line slot costs one point on each rating, the same as a starter graded at
            ' index 2 on both.
            MrRR = MrRR - 1
            MrPV = MrPV - 1
        End If
        ' A lineman named in two or more slots is graded once per slot, so one index-0 player in
        ' all five slots adds 5 to each rating.
        If OLstarter2.Text <> "(none)" Then
            Select Case OLstarter2.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case Else
            End Select
        Else
            ' An empty second slot costs a point on each rating, like the first.
            MrRR = MrRR - 1
            MrPV = MrPV - 1
        End If
        ' Third OL slot, with the same index rules and fallbacks.
        If OLstarter3.Text <> "(none)" Then
            Select Case OLstarter3.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case Else
            End Select
        Else
            MrRR = MrRR - 1
            MrPV = MrPV - 1
        End If
        ' Fourth OL slot, with the same index rules and fallbacks.
        If OLstarter4.Text <> "(none)" Then
            Select Case OLstarter4.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case Else
            End Select
        Else
            MrRR = MrRR - 1
            MrPV = MrPV - 1
        End If
        ' After this fifth slot, each rating lies between its rounded average minus 5 and plus 5.
        If OLstarter5.Text <> "(none)" Then
            Select Case OLstarter5.Text
                Case OL1name.Text
                    If OL1run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL1run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL1pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL1pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL2name.Text
                    If OL2run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL2run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL2pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL2pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL3name.Text
                    If OL3run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL3run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL3pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL3pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL4name.Text
                    If OL4run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL4run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL4pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL4pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL5name.Text
                    If OL5run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL5run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL5pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL5pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL6name.Text
                    If OL6run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL6run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL6pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL6pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL7name.Text
                    If OL7run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL7run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL7pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL7pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case OL8name.Text
                    If OL8run.SelectedIndex = 0 Then
                        MrRR = MrRR + 1
                    ElseIf OL8run.SelectedIndex = 2 Then
                        MrRR = MrRR - 1
                    End If
                    If OL8pass.SelectedIndex = 0 Then
                        MrPV = MrPV + 1
                    ElseIf OL8pass.SelectedIndex = 2 Then
                        MrPV = MrPV - 1
                    End If
                Case Else
            End Select
        Else
            MrRR = MrRR - 1
            ' For example, averages of 77 run and 72 pass, with run grades +1, +1, 0, 0, -1 and
            ' all pass grades 0, end at 78 and 72.
            MrPV = MrPV - 1
        End If


        ' The clamp must come after the OL adjustments. Clamping earlier would let five +1 grades
        ' push a 100 rating up to 105.
        If MrRR > 100 Then
            ' For example, a run rating of 103 after the line adjustments shows as 100, and 68
            ' shows as 70.
            MrRR = 100
        ElseIf MrRR < 70 Then
            MrRR = 70
        End If

        If MrPV > 100 Then
            ' The pass rating uses the same bounds, 70 to 100.
            MrPV = 100
        ElseIf MrPV < 70 Then
            MrPV = 70
        End If
        ' MrRR and MrPV are already whole numbers at this point. CInt only converts the Decimal to
        ' Integer before the implicit conversion to text.
        ORR.Text = CInt(MrRR)
        OPR.Text = CInt(MrPV)
    End Sub
End Class
