Option Strict Off
Imports System.Media
Partial Public Class InGame
    Inherits System.Windows.Forms.Form

    

    ''' <summary>
    ''' Computer coaching for one run play. Builds 14 weighted slots (0 to 4 backs, 5 the selected
    ''' QB, 6 to 13 receivers) and picks a carrier into vRBComboBox1. Then picks a run direction
    ''' into Runtype and calls Vr1_Click. vraw is read in fixed blocks. QB blocks are 8 apart
    ''' starting at 28, with the name at +0, ratings-mode entry at +3, carries entry at +4 and run
    ''' flag at +5. Carrier blocks are 11 apart starting at 60, with the name at +0 and the weight
    ''' entry at +1. Backs also have a carries entry at +4. Entries passed to CInt must hold integer
    ''' text, or CInt throws. Each call draws several fresh rolls from Dice, so the same game state
    ''' can give different carriers.
    ''' </summary>
    Public Sub Vcpuruncoaching()
        ' Holds only the one roll that chooses among the three weighting modes. No later draw
        ' reuses it.
        Dim Temprand As Integer
        ' Builds RB1's weight from zero. It takes the ratings entry in ratings mode, then the
        ' ratio and ladder adjustments for each matching vRBData row, then fatigue, then the
        ' carries entry in carries mode, then the floor of 1. Its value matters only until it is
        ' added to the running total.
        Dim tempfatiguerb1 As Integer = 0
        ' tempfatiguerb2 to tempfatiguerb5 do the same job for RB2 to RB5. Each back has its own
        ' accumulator, so one back's adjustments never carry into the next back's weight.
        Dim tempfatiguerb2 As Integer = 0
        Dim tempfatiguerb3 As Integer = 0
        Dim tempfatiguerb4 As Integer = 0
        Dim tempfatiguerb5 As Integer = 0
        ' tempfatiguework1 to tempfatiguework4 hold the selected QB's weight, one per QB branch
        ' (names at vraw(28), 36, 44 and 52). The branches form one If/ElseIf chain on the same
        ' selection, so at most one of them is filled on a call.
        Dim tempfatiguework1 As Integer = 0
        Dim tempfatiguework2 As Integer = 0
        Dim tempfatiguework3 As Integer = 0
        Dim tempfatiguework4 As Integer = 0
        Dim tempfatiguework5 As Integer = 0
        Dim tempfatiguework6 As Integer = 0
        Dim tempfatiguework7 As Integer = 0
        Dim tempfatiguework8 As Integer = 0
        ' Sum of all slot weights. It equals the highest nonzero slot and is the upper bound for
        ' every pick roll.
        Dim tempfatiguewotal As Integer = 0
        ' Fourteen slots, 0 to 13. The value 14 in every wrap test and the Select cases 0 to 13
        ' must match this size.
        Dim tempratinghold(13) As Integer
        ' Every test below compares this string with "ratings", "carries" or "starters" by exact
        ' text. Any other value takes the weighted path but adds neither the ratings entry nor the
        ' carries entry.
        Dim CarryorRating As String = "ratings" 'Set to ratings...change to carries in debug and this is the function that determines which will be used
        Dim CarOrPass As Integer
        ' Drawn once, from 1 to 100, and used twice. It first decides the goal-line QB keeper and
        ' is then reused as Chancystarter in starters mode, so both decisions rest on the same
        ' number.
        Dim PositionPicked As Integer
        ' Shared by every pick loop in the method. Once a loop sets it, any later Do Until
        ' BreakLoop = True loop ends before its first test, so a fallback loop cannot overwrite an
        ' earlier pick.
        Dim BreakLoop As Boolean
        ' Despite the name, it holds the run-direction roll from 1 to 100, which is drawn after
        ' the carrier is chosen.
        Dim TotalOfCatches As Integer
        ' The weighted roll. It is compared with the running totals in tempratinghold and is
        ' redrawn whenever a loop wraps from slot 13 back to slot 0.
        Dim Temppickreceiver As Integer
        Dim tempyardlinecalcall As Integer


        ' Dice.Next(1, 4) returns 1, 2 or 3, so each mode gets one third. The value given at the
        ' declaration is always replaced here.
        Temprand = Dice.Next(1, 4)
        If Temprand = 1 Then
            CarryorRating = "starters"
        ElseIf Temprand = 2 Then
            CarryorRating = "carries"
        Else
            CarryorRating = "ratings"
        End If

        'Calculate RB1  
        If vRB1injured = True Then
            ' An injured back gets 0. Rolls start at 1, so this slot can never satisfy roll <=
            ' total and is skipped. The running total is not touched, so later slots stay correct.
            tempratinghold(0) = 0
        Else
            'Set Offensive Rating
            For Tempcounter = 0 To 16
                ' Rows are matched by the name in vRBData(0, i) for i from 0 to 16. A back with no
                ' matching row gets only fatigue, plus the carries term in carries mode, floored
                ' at 1. vRBData(1, i) and vRBData(2, i) are read as numbers in the ratio and
                ' ladder tests.
                If vRBData(0, Tempcounter).Value = vraw(60) Then
                    ' Added once per matching entry and only in ratings mode. Carries mode adds
                    ' vraw(64) after the loop. Starters mode adds neither, so there the weight is
                    ' only adjustments plus fatigue.
                    If CarryorRating = "ratings" Then tempfatiguerb1 = tempfatiguerb1 + CInt(vraw(61))
                    'Calculate what could be soft spot based on catch advantage VS user
                    If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                        ' CInt rounds halves to even. 27/4 = 6.75 gives 7, so +20, but 26/4 = 6.5
                        ' gives 6, so nothing. 10/4 = 2.5 gives 2, so -10, but 14/4 = 3.5 gives 4,
                        ' so nothing. The gate above passes when slot 2 is over 19, even if slot 1
                        ' is 3 or less. For example 20/2 = 10 gives +20.
                        If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                            tempfatiguerb1 = tempfatiguerb1 + 20
                        ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                            tempfatiguerb1 = tempfatiguerb1 - 10
                        End If
                    End If
                    'Modify rating based on sliders
                    If vraw(60) = vraw(411) Then
                        ' Slot 1 ladder for the back named by vraw(411): over 30 gives -20, over
                        ' 25 gives -10, over 20 gives -5. If vraw(411) and vraw(412) hold the same
                        ' name, this ladder wins because it is tested first.
                        If CInt(vRBData(1, Tempcounter).Value) > 30 Then
                            tempfatiguerb1 = tempfatiguerb1 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 25 Then
                            tempfatiguerb1 = tempfatiguerb1 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb1 = tempfatiguerb1 - 5
                        End If
                    ElseIf vraw(60) = vraw(412) Then
                        ' Ladder for the back named by vraw(412): over 20 gives -20, over 15 gives
                        ' -10, over 10 gives -5.
                        If CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb1 = tempfatiguerb1 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguerb1 = tempfatiguerb1 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb1 = tempfatiguerb1 - 5
                        End If
                    Else
                        ' Ladder for every other back: over 10 gives -20, over 7 gives -10, over 5
                        ' gives -5. Example with slot 1 = 12: the vraw(411) back loses nothing,
                        ' the vraw(412) back loses 5, and any other back loses 20.
                        If CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb1 = tempfatiguerb1 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 7 Then
                            tempfatiguerb1 = tempfatiguerb1 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguerb1 = tempfatiguerb1 - 5
                        End If
                    End If
                End If

            Next Tempcounter
            ' Fatigue is added once, after the loop, whether or not any entry matched.
            tempfatiguerb1 = tempfatiguerb1 + vRB1fatigue
            ' The +1 means a back with 0 in vraw(64) still gains a point in carries mode.
            If CarryorRating = "carries" Then tempfatiguerb1 = tempfatiguerb1 + CInt(vraw(64)) + 1
            ' Floor at 1, so a healthy back always keeps at least one roll value, e.g. a sum of
            ' -15 becomes 1. It also means running totals strictly rise across every pickable
            ' slot.
            If tempfatiguerb1 < 1 Then tempfatiguerb1 = 1
            ' Worked ratings-mode example. vraw(61) is 40, one row matches with vRBData(1) of 8
            ' and vRBData(2) of 24, and the back is named by neither vraw(411) nor vraw(412). The
            ' ratio of 3 changes nothing, the ladder gives -10 for 8, and vRB1fatigue of 5 makes
            ' the weight 35. RB1 comes first, so the total is also 35.
            tempfatiguewotal = tempfatiguewotal + tempfatiguerb1
            ' Stores the running total so far, not this back's own weight. Every pick loop depends
            ' on this: slot k wins when the roll falls after the previous nonzero total and at or
            ' below its own. Example: RB1 weighs 30, RB2 is injured and RB3 weighs 20. The slots
            ' then hold 30, 0 and 50. Rolls 1 to 30 give RB1, and rolls 31 to 50 skip the 0 and
            ' give RB3.
            tempratinghold(0) = tempfatiguewotal
        End If

        'Rb2
        If vRB2injured = True Then
            tempratinghold(1) = 0
        Else

            'Set Offensive Rating
            For Tempcounter = 0 To 16
                ' Same steps as RB1 with the block at 71: ratings-mode entry 72, carries entry 75,
                ' vRB2fatigue.
                If vRBData(0, Tempcounter).Value = vraw(71) Then
                    If CarryorRating = "ratings" Then tempfatiguerb2 = tempfatiguerb2 + CInt(vraw(72))
                    'Calculate what could be soft spot based on catch advantage VS user
                    If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                        If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                            tempfatiguerb2 = tempfatiguerb2 + 20
                        ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                            tempfatiguerb2 = tempfatiguerb2 - 10
                        End If
                    End If
                    'Modify rating based on sliders
                    If vraw(71) = vraw(411) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 30 Then
                            tempfatiguerb2 = tempfatiguerb2 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 25 Then
                            tempfatiguerb2 = tempfatiguerb2 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb2 = tempfatiguerb2 - 5
                        End If
                    ElseIf vraw(71) = vraw(412) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb2 = tempfatiguerb2 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguerb2 = tempfatiguerb2 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb2 = tempfatiguerb2 - 5
                        End If
                    Else
                        If CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb2 = tempfatiguerb2 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 7 Then
                            tempfatiguerb2 = tempfatiguerb2 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguerb2 = tempfatiguerb2 - 5
                        End If
                    End If
                End If
            Next Tempcounter
            tempfatiguerb2 = tempfatiguerb2 + vRB2fatigue
            If CarryorRating = "carries" Then tempfatiguerb2 = tempfatiguerb2 + CInt(vraw(75)) + 1
            If tempfatiguerb2 < 1 Then tempfatiguerb2 = 1
            tempfatiguewotal = tempfatiguewotal + tempfatiguerb2
            ' Carries-mode example. vraw(75) is 12, no row matches and vRB2fatigue is 3, so the
            ' weight is 3 + 12 + 1 = 16. After a 35-point RB1 this slot holds 51, so rolls 36 to
            ' 51 give RB2. With RB1 injured it would hold 16.
            tempratinghold(1) = tempfatiguewotal
        End If

        'Rb3
        If vRB3injured = True Then
            tempratinghold(2) = 0
        Else
            'Set Offensive Rating
            For Tempcounter = 0 To 16
                ' Same steps with the block at 82: ratings-mode entry 83, carries entry 86,
                ' vRB3fatigue.
                If vRBData(0, Tempcounter).Value = vraw(82) Then
                    If CarryorRating = "ratings" Then tempfatiguerb3 = tempfatiguerb3 + CInt(vraw(83))
                    'Calculate what could be soft spot based on catch advantage VS user
                    If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                        If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                            tempfatiguerb3 = tempfatiguerb3 + 20
                        ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                            tempfatiguerb3 = tempfatiguerb3 - 10
                        End If
                    End If
                    'Modify rating based on sliders
                    If vraw(82) = vraw(411) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 30 Then
                            tempfatiguerb3 = tempfatiguerb3 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 25 Then
                            tempfatiguerb3 = tempfatiguerb3 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb3 = tempfatiguerb3 - 5
                        End If
                    ElseIf vraw(82) = vraw(412) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb3 = tempfatiguerb3 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguerb3 = tempfatiguerb3 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb3 = tempfatiguerb3 - 5
                        End If
                    Else
                        If CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb3 = tempfatiguerb3 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 7 Then
                            tempfatiguerb3 = tempfatiguerb3 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguerb3 = tempfatiguerb3 - 5
                        End If
                    End If
                End If
            Next Tempcounter
            tempfatiguerb3 = tempfatiguerb3 + vRB3fatigue
            If CarryorRating = "carries" Then tempfatiguerb3 = tempfatiguerb3 + CInt(vraw(86)) + 1
            If tempfatiguerb3 < 1 Then tempfatiguerb3 = 1
            tempfatiguewotal = tempfatiguewotal + tempfatiguerb3
            ' In starters mode only the adjustments and fatigue count. A matching row with
            ' vRBData(1) of 2 and vRBData(2) of 30 passes the gate on 30, and the ratio 15 adds
            ' 20. No ladder takes anything, since 2 is not over 5. With vRB3fatigue of 0 the
            ' weight is 20.
            tempratinghold(2) = tempfatiguewotal
        End If

        'Rb4
        If vRB4injured = True Then
            tempratinghold(3) = 0
        Else
            'Set Offensive Rating
            For Tempcounter = 0 To 16
                ' Same steps with the block at 93: ratings-mode entry 94, carries entry 97,
                ' vRB4fatigue.
                If vRBData(0, Tempcounter).Value = vraw(93) Then
                    If CarryorRating = "ratings" Then tempfatiguerb4 = tempfatiguerb4 + CInt(vraw(94))
                    'Calculate what could be soft spot based on catch advantage VS user
                    If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                        If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                            tempfatiguerb4 = tempfatiguerb4 + 20
                        ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                            tempfatiguerb4 = tempfatiguerb4 - 10
                        End If
                    End If
                    'Modify rating based on sliders
                    If vraw(93) = vraw(411) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 30 Then
                            tempfatiguerb4 = tempfatiguerb4 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 25 Then
                            tempfatiguerb4 = tempfatiguerb4 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb4 = tempfatiguerb4 - 5
                        End If
                    ElseIf vraw(93) = vraw(412) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb4 = tempfatiguerb4 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguerb4 = tempfatiguerb4 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb4 = tempfatiguerb4 - 5
                        End If
                    Else
                        If CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb4 = tempfatiguerb4 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 7 Then
                            tempfatiguerb4 = tempfatiguerb4 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguerb4 = tempfatiguerb4 - 5
                        End If
                    End If
                End If
            Next Tempcounter
            tempfatiguerb4 = tempfatiguerb4 + vRB4fatigue
            If CarryorRating = "carries" Then tempfatiguerb4 = tempfatiguerb4 + CInt(vraw(97)) + 1
            If tempfatiguerb4 < 1 Then tempfatiguerb4 = 1
            tempfatiguewotal = tempfatiguewotal + tempfatiguerb4
            ' A weight pushed below 1 is raised to 1 before it is added. Starters-mode example:
            ' vRBData(1) is 12 and vRBData(2) is 24 for a back named by neither vraw(411) nor
            ' vraw(412). The ratio 2 gives -10 and the ladder gives -20, so with fatigue 0 the
            ' weight is -30, which becomes 1.
            tempratinghold(3) = tempfatiguewotal
        End If

        'Rb5
        If vRB5injured = True Then
            tempratinghold(4) = 0
        Else
            'Set Offensive Rating
            For Tempcounter = 0 To 16
                ' Same steps with the block at 104: ratings-mode entry 105, carries entry 108,
                ' vRB5fatigue.
                If vRBData(0, Tempcounter).Value = vraw(104) Then
                    If CarryorRating = "ratings" Then tempfatiguerb5 = tempfatiguerb5 + CInt(vraw(105))
                    'Calculate what could be soft spot based on catch advantage VS user
                    If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                        If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                            tempfatiguerb5 = tempfatiguerb5 + 20
                        ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                            tempfatiguerb5 = tempfatiguerb5 - 10
                        End If
                    End If
                    'Modify rating based on sliders
                    If vraw(104) = vraw(411) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 30 Then
                            tempfatiguerb5 = tempfatiguerb5 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 25 Then
                            tempfatiguerb5 = tempfatiguerb5 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb5 = tempfatiguerb5 - 5
                        End If
                    ElseIf vraw(104) = vraw(412) Then
                        If CInt(vRBData(1, Tempcounter).Value) > 20 Then
                            tempfatiguerb5 = tempfatiguerb5 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguerb5 = tempfatiguerb5 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb5 = tempfatiguerb5 - 5
                        End If
                    Else
                        If CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguerb5 = tempfatiguerb5 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 7 Then
                            tempfatiguerb5 = tempfatiguerb5 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguerb5 = tempfatiguerb5 - 5
                        End If
                    End If
                End If
            Next Tempcounter
            tempfatiguerb5 = tempfatiguerb5 + vRB5fatigue
            If CarryorRating = "carries" Then tempfatiguerb5 = tempfatiguerb5 + CInt(vraw(108)) + 1
            If tempfatiguerb5 < 1 Then tempfatiguerb5 = 1
            tempfatiguewotal = tempfatiguewotal + tempfatiguerb5
            ' After the five backs, tempfatiguewotal is the sum of the healthy backs' weights.
            ' Each healthy back adds at least 1, so the total is at least the number of healthy
            ' backs.
            tempratinghold(4) = tempfatiguewotal
        End If

        'QB1
        If vQBComboBox1.SelectedItem = vraw(28) Then
            'QbRunning Cap
            If CInt(vraw(33)) = 1 Then
                ' Reached only when the selected QB is the vraw(28) name and CInt(vraw(33)) is 1.
                ' Any other flag value leaves slot 5 at 0, so he cannot be drawn by weight.
                For Tempcounter = 0 To 16
                    ' The QB is looked up in vRBData by the same name as vraw(28). His ratio and
                    ' ladder adjustments apply only when that name appears among entries 0 to 16.
                    ' Otherwise only fatigue, the carries term and the floor shape his weight.
                    If vRBData(0, Tempcounter).Value = vraw(28) Then
                        If CarryorRating = "ratings" Then tempfatiguework1 = tempfatiguework1 + CInt(vraw(31))
                        'Calculate what could be soft spot based on catch advantage VS user
                        If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                            If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                                tempfatiguework1 = tempfatiguework1 + 20
                            ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                                tempfatiguework1 = tempfatiguework1 - 10
                            End If
                        End If
                        ' One flat ladder for every QB, with no vraw(411)/vraw(412) split: slot 1
                        ' over 15 gives -20, over 10 gives -10, over 5 gives -5. For example 12
                        ' gives -10.
                        If CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguework1 = tempfatiguework1 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguework1 = tempfatiguework1 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguework1 = tempfatiguework1 - 5
                        End If
                    End If
                Next Tempcounter
                ' All four QB branches add vQB1runfatigue, whichever QB is selected.
                tempfatiguework1 = tempfatiguework1 + vQB1runfatigue
                ' Carries entry for this block is vraw(32). The +1 keeps a zero count worth a
                ' point.
                If CarryorRating = "carries" Then tempfatiguework1 = tempfatiguework1 + CInt(vraw(32)) + 1
                If tempfatiguework1 < 1 Then tempfatiguework1 = 1
                tempfatiguewotal = tempfatiguewotal + tempfatiguework1
                ' The QB slot holds the running total after the backs. Example: the backs total
                ' 120 and the QB weighs 15, so slot 5 holds 135 and rolls 121 to 135 give the QB.
                tempratinghold(5) = tempfatiguewotal
            Else
                ' Not flagged to run: weight 0 and the running total is unchanged.
                tempratinghold(5) = 0
            End If
        ElseIf vQBComboBox1.SelectedItem = vraw(36) Then
            'QbRunning Reg
            If CInt(vraw(41)) = 1 Then
                ' Same as the vraw(28) branch with the block at 36: run flag 41, ratings-mode
                ' entry 39, carries entry 40.
                For Tempcounter = 0 To 16
                    If vRBData(0, Tempcounter).Value = vraw(36) Then
                        If CarryorRating = "ratings" Then tempfatiguework2 = tempfatiguework2 + CInt(vraw(39))
                        'Calculate what could be soft spot based on catch advantage VS user
                        If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                            If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                                tempfatiguework2 = tempfatiguework2 + 20
                            ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                                tempfatiguework2 = tempfatiguework2 - 10
                            End If
                        End If
                        If CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguework2 = tempfatiguework2 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguework2 = tempfatiguework2 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguework2 = tempfatiguework2 - 5
                        End If
                    End If
                Next Tempcounter
                tempfatiguework2 = tempfatiguework2 + vQB1runfatigue
                If CarryorRating = "carries" Then tempfatiguework2 = tempfatiguework2 + CInt(vraw(40)) + 1
                If tempfatiguework2 < 1 Then tempfatiguework2 = 1
                tempfatiguewotal = tempfatiguewotal + tempfatiguework2
                ' Only one of the four QB branches, or the flat-80 branch, runs on a call, so slot
                ' 5 is written exactly once whichever QB is selected.
                tempratinghold(5) = tempfatiguewotal
            Else
                tempratinghold(5) = 0
            End If
        ElseIf vQBComboBox1.SelectedItem = vraw(44) Then
            'QbRunning Back Step
            If CInt(vraw(49)) = 1 Then
                ' Same with the block at 44: run flag 49, ratings-mode entry 47, carries entry 48.
                For Tempcounter = 0 To 16
                    If vRBData(0, Tempcounter).Value = vraw(44) Then
                        If CarryorRating = "ratings" Then tempfatiguework3 = tempfatiguework3 + CInt(vraw(47))
                        'Calculate what could be soft spot based on catch advantage VS user
                        If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                            If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                                tempfatiguework3 = tempfatiguework3 + 20
                            ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                                tempfatiguework3 = tempfatiguework3 - 10
                            End If
                        End If
                        If CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguework3 = tempfatiguework3 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguework3 = tempfatiguework3 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguework3 = tempfatiguework3 - 5
                        End If
                    End If
                Next Tempcounter
                tempfatiguework3 = tempfatiguework3 + vQB1runfatigue
                If CarryorRating = "carries" Then tempfatiguework3 = tempfatiguework3 + CInt(vraw(48)) + 1
                If tempfatiguework3 < 1 Then tempfatiguework3 = 1
                tempfatiguewotal = tempfatiguewotal + tempfatiguework3
                tempratinghold(5) = tempfatiguewotal
            Else
                tempratinghold(5) = 0
            End If
        ElseIf vQBComboBox1.SelectedItem = vraw(52) Then
            'QbRunning Back Draw
            If CInt(vraw(57)) = 1 Then
                ' Same with the block at 52: run flag 57, ratings-mode entry 55, carries entry 56.
                For Tempcounter = 0 To 16
                    If vRBData(0, Tempcounter).Value = vraw(52) Then
                        If CarryorRating = "ratings" Then tempfatiguework4 = tempfatiguework4 + CInt(vraw(55))
                        'Calculate what could be soft spot based on catch advantage VS user
                        If CInt(vRBData(1, Tempcounter).Value) > 3 Or CInt(vRBData(2, Tempcounter).Value) > 19 Then ' A potential weakness
                            If CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) >= 7 Then
                                tempfatiguework4 = tempfatiguework4 + 20
                            ElseIf CInt(vRBData(2, Tempcounter).Value / CInt(vRBData(1, Tempcounter).Value)) <= 2 Then
                                tempfatiguework4 = tempfatiguework4 - 10
                            End If
                        End If
                        If CInt(vRBData(1, Tempcounter).Value) > 15 Then
                            tempfatiguework4 = tempfatiguework4 - 20
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 10 Then
                            tempfatiguework4 = tempfatiguework4 - 10
                        ElseIf CInt(vRBData(1, Tempcounter).Value) > 5 Then
                            tempfatiguework4 = tempfatiguework4 - 5
                        End If
                    End If
                Next Tempcounter
                tempfatiguework4 = tempfatiguework4 + vQB1runfatigue
                If CarryorRating = "carries" Then tempfatiguework4 = tempfatiguework4 + CInt(vraw(56)) + 1
                If tempfatiguework4 < 1 Then tempfatiguework4 = 1
                tempfatiguewotal = tempfatiguewotal + tempfatiguework4
                tempratinghold(5) = tempfatiguewotal
            Else
                tempratinghold(5) = 0
            End If
        Else
            ' The selected QB matches none of the four names, so he gets a flat 80 with no fatigue
            ' or mode terms. Example: backs total 150, so slot 5 holds 230 and rolls 151 to 230 go
            ' to the QB.
            tempfatiguewotal = tempfatiguewotal + 80
            tempratinghold(5) = tempfatiguewotal
        End If
        'Calculate qbcompletion rate based on interceptions thrown
        Dim Threateninterception As Boolean = False
        ' Only a lead of more than 30 sets the flag. A score of 45 to 14 is a 31-point lead and
        ' sets it. A score of 44 to 14 does not, because 44 is not greater than 14 + 30.
        If vscore > hscore + 30 Then
            Threateninterception = True
        Else
            Threateninterception = False
        End If
        'Wr1
        If vWR1injured = True OrElse CInt(vraw(116)) < 74 Then
            ' Receivers get no fatigue, mode or ladder terms. OrElse skips the CInt for an injured
            ' receiver. An entry below 74 leaves the receiver out.
            tempratinghold(6) = 0
        Else
            ' Weight is the entry minus 73, so 74 gives 1 and 85 gives 12. The weight entry sits
            ' one past the name used in the pick (116 against 115). WR2 to WR8 read 127, 138, 149,
            ' 160, 171, 182 and 193 the same way.
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(116)) - 73)
            ' WR1's slot continues the total after the QB slot. Example: the total is 135 after
            ' the QB and WR1's entry is 80, so his weight is 7 and slot 6 holds 142.
            tempratinghold(6) = tempfatiguewotal
        End If
        'Wr2
        If vWR2injured = True OrElse CInt(vraw(127)) < 74 Then
            tempratinghold(7) = 0
        Else
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(127)) - 73)
            ' A WR2 entry of exactly 74 gives weight 1, so after a slot 6 of 142 this slot holds
            ' 143 and only a roll of 143 gives WR2.
            tempratinghold(7) = tempfatiguewotal
        End If

        'Wr3
        If vWR3injured = True OrElse CInt(vraw(138)) < 74 Then
            tempratinghold(8) = 0
        Else
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(138)) - 73)
            tempratinghold(8) = tempfatiguewotal
        End If

        'Wr4
        If vWR4injured = True OrElse CInt(vraw(149)) < 74 Then
            tempratinghold(9) = 0
        Else
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(149)) - 73)
            tempratinghold(9) = tempfatiguewotal

        End If
        'Wr5
        If vWR5injured = True OrElse CInt(vraw(160)) < 74 Then
            tempratinghold(10) = 0
        Else
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(160)) - 73)
            tempratinghold(10) = tempfatiguewotal
        End If
        'Wr6
        If vWR6injured = True OrElse CInt(vraw(171)) < 74 Then
            tempratinghold(11) = 0
        Else
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(171)) - 73)
            tempratinghold(11) = tempfatiguewotal
        End If
        'Wr7
        If vWR7injured = True OrElse CInt(vraw(182)) < 74 Then
            tempratinghold(12) = 0
        Else
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(182)) - 73)
            tempratinghold(12) = tempfatiguewotal
        End If
        'Wr8
        If vWR8injured = True OrElse CInt(vraw(193)) < 74 Then
            tempratinghold(13) = 0
        Else
            tempfatiguewotal = tempfatiguewotal + (CInt(vraw(193)) - 73)
            ' After WR8, tempfatiguewotal and all fourteen slots are final. Every roll below is
            ' bounded by this total, and nothing later changes the slots.
            tempratinghold(13) = tempfatiguewotal
        End If

        'Goal line only one pick
        PositionPicked = Dice.Next(1, 101)
        ' When yardline is 99 or Distance is 1, a roll of 1 to 20 out of 1 to 100 (20%) gives the
        ' ball to the selected QB. This ignores his run flag, every weight and every injury. The
        ' same roll is reused as Chancystarter below. So in starters mode under these conditions,
        ' that Select only ever sees 21 to 100.
        If (yardline = 99 Or Distance = 1) And PositionPicked < 21 Then
            ' The QB's selection is copied even when slot 5 is 0.
            vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
            'Total all the soft spots for each position
        Else
            '********************************Line Between*******************************************************

            'pick who the qb will throw to based on their ratings
            BreakLoop = False
            ' The upper bound of Dice.Next is exclusive, so the roll is 1 to tempfatiguewotal
            ' inclusive. The starters fallbacks reuse this roll rather than drawing a new one.
            Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1) 'Pick a person

            ' Declared here, so each call starts it at slot 0. The starters fallback loops share
            ' it without a reset. In this flow at most one pick loop actually runs its tests on a
            ' call, so whichever loop does starts from 0.
            Dim Counternum As Integer = 0
            ' Ratings and carries modes pick straight from the weights. Starters mode tries fixed
            ' preferences first and uses the weights only as a fallback.
            If CarryorRating <> "starters" Then

                ' Walks the slots in order and takes the first one whose running total is at least
                ' the roll. The last nonzero slot always holds tempfatiguewotal, and the roll
                ' never goes above that. So one pass always ends on a match as long as at least
                ' one slot is nonzero.
                Do Until BreakLoop = True
                    ' The test is roll <= running total, not roll inside this slot's own band. It
                    ' works only because the slots are walked in rising order from 0, so that
                    ' earlier slots claim the lower rolls first.
                    If Temppickreceiver <= tempratinghold(Counternum) Then
                        Select Case Counternum
                            Case 0
                                ' Slots 0 to 4 map to names at 60, 71, 82, 93 and 104. Slot 5 maps
                                ' to the selected QB. Slots 6 to 13 map to 115 through 192 in
                                ' steps of 11.
                                vRBComboBox1.SelectedItem = vraw(60)
                                BreakLoop = True
                                Exit Do
                            Case 1
                                vRBComboBox1.SelectedItem = vraw(71)
                                BreakLoop = True
                                Exit Do
                            Case 2
                                vRBComboBox1.SelectedItem = vraw(82)
                                BreakLoop = True
                                Exit Do
                            Case 3
                                vRBComboBox1.SelectedItem = vraw(93)
                                BreakLoop = True
                                Exit Do
                            Case 4
                                vRBComboBox1.SelectedItem = vraw(104)
                                BreakLoop = True
                                Exit Do
                            Case 5
                                vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                BreakLoop = True
                                Exit Do
                            Case 6
                                vRBComboBox1.SelectedItem = vraw(115)
                                BreakLoop = True
                                Exit Do
                            Case 7
                                vRBComboBox1.SelectedItem = vraw(126)
                                BreakLoop = True
                                Exit Do
                            Case 8
                                vRBComboBox1.SelectedItem = vraw(137)
                                BreakLoop = True
                                Exit Do
                            Case 9
                                vRBComboBox1.SelectedItem = vraw(148)
                                BreakLoop = True
                                Exit Do
                            Case 10
                                vRBComboBox1.SelectedItem = vraw(159)
                                BreakLoop = True
                                Exit Do
                            Case 11
                                vRBComboBox1.SelectedItem = vraw(170)
                                BreakLoop = True
                                Exit Do
                            Case 12
                                vRBComboBox1.SelectedItem = vraw(181)
                                BreakLoop = True
                                Exit Do
                            Case 13
                                vRBComboBox1.SelectedItem = vraw(192)
                                BreakLoop = True
                                Exit Do
                            Case Else
                                vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                BreakLoop = True
                                Exit Do
                        End Select
                    Else
                        ' Moves on when the roll is above this slot's running total, and also past
                        ' any slot holding 0 (injured or left out), since every roll is at least
                        ' 1.
                        Counternum = Counternum + 1
                        ' On a full pass with no match, start over at slot 0 with a fresh roll.
                        If Counternum = 14 Then
                            Counternum = 0
                            Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                        End If

                    End If
                Loop
            Else
                ' Less likely RB with starters or for completion percentage
                Dim Chancystarter As Integer = PositionPicked
                ' Declared outside the Select, so the 61 to 83 branch shares it and starts it at
                ' False too. It is set True when a preferred carrier is injured. Each later step
                ' runs only while it is still True.
                Dim ChancyQb As Boolean = False


                'Some chance it will be deeper down depth chart than quarterback even though rating is down
                Select Case Chancystarter
                    ' Rolls 1 to 60 prefer the back or receiver named by vraw(411). Names are
                    ' compared in slot order and the first match decides, so only that slot's
                    ' injury flag is checked.
                    Case 1 To 60
                        'If in stats....
                        'Inject into the top thrown to by qb so they are available in stats....1-3 is normal
                        If vraw(411) = vraw(60) Then
                            ' Starters mode checks only the injury flag here. RB1's weight, floor
                            ' and slot play no part, so a back with a very low weight is still
                            ' taken when vraw(411) names him.
                            If vRB1injured = False Then
                                vRBComboBox1.SelectedItem = vraw(60)
                                'Set up keeper back in same list
                            Else
                                ' Marks the preferred carrier as out. The steps below then try the
                                ' selected QB or vraw(412), and finally the weights.
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(71) Then
                            If vRB2injured = False Then
                                vRBComboBox1.SelectedItem = vraw(71)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(82) Then
                            If vRB3injured = False Then
                                vRBComboBox1.SelectedItem = vraw(82)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(93) Then
                            If vRB4injured = False Then
                                vRBComboBox1.SelectedItem = vraw(93)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(104) Then
                            If vRB5injured = False Then
                                vRBComboBox1.SelectedItem = vraw(104)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(115) Then
                            ' A receiver is taken here even when his weight entry is under 74 and
                            ' his slot holds 0, because only vWR1injured is checked.
                            If vWR1injured = False Then
                                vRBComboBox1.SelectedItem = vraw(115)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(126) Then
                            If vWR2injured = False Then
                                vRBComboBox1.SelectedItem = vraw(126)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(137) Then
                            If vWR3injured = False Then
                                vRBComboBox1.SelectedItem = vraw(137)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(148) Then
                            If vWR4injured = False Then
                                vRBComboBox1.SelectedItem = vraw(148)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(159) Then
                            If vWR5injured = False Then
                                vRBComboBox1.SelectedItem = vraw(159)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(170) Then
                            If vWR6injured = False Then
                                vRBComboBox1.SelectedItem = vraw(170)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(181) Then
                            If vWR7injured = False Then
                                vRBComboBox1.SelectedItem = vraw(181)
                            Else
                                ChancyQb = True
                            End If
                        ElseIf vraw(411) = vraw(192) Then
                            If vWR8injured = False Then
                                vRBComboBox1.SelectedItem = vraw(192)
                            Else
                                ChancyQb = True
                            End If
                        Else
                            ' vraw(411) names no back or receiver, a QB name included, so RB1 is
                            ' tried instead.
                            If vRB1injured = False Then
                                vRBComboBox1.SelectedItem = vraw(60)
                            Else
                                ChancyQb = True
                            End If
                        End If
                        'Not in the stats...
                        Dim tempdnrin = ""
                        ' Second choice: the selected QB's name if his run flag is 1, otherwise
                        ' vraw(412). A QB that matches none of the four names also gets vraw(412).
                        If ChancyQb = True Then
                            ' SelectedItem is an Object. With Option Strict Off, its = comparison
                            ' against a vraw string is resolved at run time.
                            If vQBComboBox1.SelectedItem = vraw(28) Then
                                If CInt(vraw(33)) = 1 Then
                                    tempdnrin = vraw(28)
                                Else
                                    tempdnrin = vraw(412)
                                End If
                            ElseIf vQBComboBox1.SelectedItem = vraw(36) Then
                                If CInt(vraw(41)) = 1 Then
                                    tempdnrin = vraw(36)
                                Else
                                    tempdnrin = vraw(412)
                                End If
                            ElseIf vQBComboBox1.SelectedItem = vraw(44) Then
                                If CInt(vraw(49)) = 1 Then
                                    tempdnrin = vraw(44)
                                Else
                                    tempdnrin = vraw(412)
                                End If
                            ElseIf vQBComboBox1.SelectedItem = vraw(52) Then
                                If CInt(vraw(57)) = 1 Then
                                    tempdnrin = vraw(52)
                                Else
                                    tempdnrin = vraw(412)
                                End If
                            Else
                                tempdnrin = vraw(412)

                            End If
                            ' A QB name matches none of these cases unless it equals a back or
                            ' receiver name. It lands in Case Else and RB1 is tried, so the QB is
                            ' never handed the ball here.
                            Select Case tempdnrin
                                ' Case values are evaluated at run time in order, and the first
                                ' equal name wins. If two entries hold the same name, the earlier
                                ' one's injury flag decides and the later duplicate is never
                                ' tried.
                                Case vraw(60)
                                    If vRB1injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(60)
                                        ' Clearing ChancyQb skips both the vraw(412) retry and the
                                        ' weighted fallback that follow.
                                        ChancyQb = False
                                    End If
                                Case vraw(71)
                                    If vRB2injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(71)
                                        ChancyQb = False
                                    End If
                                Case vraw(82)
                                    If vRB3injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(82)
                                        ChancyQb = False
                                    End If
                                Case vraw(93)
                                    If vRB4injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(93)
                                        ChancyQb = False
                                    End If
                                Case vraw(104)
                                    If vRB5injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(104)
                                        ChancyQb = False
                                    End If
                                Case vraw(115)
                                    If vWR1injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(115)
                                        ChancyQb = False
                                    End If
                                Case vraw(126)
                                    If vWR2injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(126)
                                        ChancyQb = False
                                    End If
                                Case vraw(137)
                                    If vWR3injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(137)
                                        ChancyQb = False
                                    End If
                                Case vraw(148)
                                    If vWR4injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(148)
                                        ChancyQb = False
                                    End If
                                Case vraw(159)
                                    If vWR5injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(159)
                                        ChancyQb = False
                                    End If
                                Case vraw(170)
                                    If vWR6injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(170)
                                        ChancyQb = False
                                    End If
                                Case vraw(181)
                                    If vWR7injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(181)
                                        ChancyQb = False
                                    End If
                                Case vraw(192)
                                    If vWR8injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(192)
                                        ChancyQb = False
                                    End If
                                ' Reached when tempdnrin is a QB name, or a vraw(412) that names
                                ' no back or receiver. Only RB1 is tried. If he is injured,
                                ' ChancyQb stays True.
                                Case Else
                                    If vRB1injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(60)
                                        ChancyQb = False
                                    End If
                            End Select
                        Else
                        End If

                        If ChancyQb = True Then
                            ' Still no carrier. If the QB name was tried, vraw(412) is tried
                            ' directly. If vraw(412) itself was what failed, the weights decide
                            ' instead.
                            If tempdnrin <> vraw(412) Then
                                ' The same first-match lookup as above, now with vraw(412) itself.
                                ' It runs only when tempdnrin held a QB name, so vraw(412) has not
                                ' been tried yet.
                                Select Case vraw(412)
                                    Case vraw(60)
                                        If vRB1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            ChancyQb = False
                                        End If
                                    Case vraw(71)
                                        If vRB2injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(71)
                                            ChancyQb = False
                                        End If
                                    Case vraw(82)
                                        If vRB3injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(82)
                                            ChancyQb = False
                                        End If
                                    Case vraw(93)
                                        If vRB4injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(93)
                                            ChancyQb = False
                                        End If
                                    Case vraw(104)
                                        If vRB5injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(104)
                                            ChancyQb = False
                                        End If
                                    Case vraw(115)
                                        If vWR1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(115)
                                            ChancyQb = False
                                        End If
                                    Case vraw(126)
                                        If vWR2injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(126)
                                            ChancyQb = False
                                        End If
                                    Case vraw(137)
                                        If vWR3injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(137)
                                            ChancyQb = False
                                        End If
                                    Case vraw(148)
                                        If vWR4injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(148)
                                            ChancyQb = False
                                        End If
                                    Case vraw(159)
                                        If vWR5injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(159)
                                            ChancyQb = False
                                        End If
                                    Case vraw(170)
                                        If vWR6injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(170)
                                            ChancyQb = False
                                        End If
                                    Case vraw(181)
                                        If vWR7injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(181)
                                            ChancyQb = False
                                        End If
                                    Case vraw(192)
                                        If vWR8injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(192)
                                            ChancyQb = False
                                        End If
                                    ' If vraw(412) names nobody and RB1 is injured, ChancyQb stays
                                    ' True and the weighted loop after this block makes the pick.
                                    Case Else
                                        If vRB1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            ChancyQb = False
                                        End If
                                End Select
                            Else
                                ' Uses the roll from the top and Counternum still at 0, with the
                                ' same slot mapping as the main loop.
                                Do Until BreakLoop = True
                                    If Temppickreceiver <= tempratinghold(Counternum) Then
                                        Select Case Counternum
                                            Case 0
                                                vRBComboBox1.SelectedItem = vraw(60)
                                                BreakLoop = True
                                                Exit Do
                                            Case 1
                                                vRBComboBox1.SelectedItem = vraw(71)
                                                BreakLoop = True
                                                Exit Do
                                            Case 2
                                                vRBComboBox1.SelectedItem = vraw(82)
                                                BreakLoop = True
                                                Exit Do
                                            Case 3
                                                vRBComboBox1.SelectedItem = vraw(93)
                                                BreakLoop = True
                                                Exit Do
                                            Case 4
                                                vRBComboBox1.SelectedItem = vraw(104)
                                                BreakLoop = True
                                                Exit Do
                                            Case 5
                                                vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                                BreakLoop = True
                                                Exit Do
                                            Case 6
                                                vRBComboBox1.SelectedItem = vraw(115)
                                                BreakLoop = True
                                                Exit Do
                                            Case 7
                                                vRBComboBox1.SelectedItem = vraw(126)
                                                BreakLoop = True
                                                Exit Do
                                            Case 8
                                                vRBComboBox1.SelectedItem = vraw(137)
                                                BreakLoop = True
                                                Exit Do
                                            Case 9
                                                vRBComboBox1.SelectedItem = vraw(148)
                                                BreakLoop = True
                                                Exit Do
                                            Case 10
                                                vRBComboBox1.SelectedItem = vraw(159)
                                                BreakLoop = True
                                                Exit Do
                                            Case 11
                                                vRBComboBox1.SelectedItem = vraw(170)
                                                BreakLoop = True
                                                Exit Do
                                            Case 12
                                                vRBComboBox1.SelectedItem = vraw(181)
                                                BreakLoop = True
                                                Exit Do
                                            Case 13
                                                vRBComboBox1.SelectedItem = vraw(192)
                                                BreakLoop = True
                                                Exit Do
                                            Case Else
                                                vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                                BreakLoop = True
                                                Exit Do
                                        End Select
                                    Else
                                        Counternum = Counternum + 1
                                        If Counternum = 14 Then
                                            Counternum = 0
                                            Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                        End If

                                    End If
                                Loop
                            End If
                        End If

                        'else not in the statistics

                        If ChancyQb = True Then
                            ' Last resort by weight. BreakLoop and Counternum are shared with the
                            ' loop above. If that loop already picked, this one exits at once even
                            ' though ChancyQb is still True.
                            Do Until BreakLoop = True
                                If Temppickreceiver <= tempratinghold(Counternum) Then
                                    Select Case Counternum
                                        Case 0
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            BreakLoop = True
                                            Exit Do
                                        Case 1
                                            vRBComboBox1.SelectedItem = vraw(71)
                                            BreakLoop = True
                                            Exit Do
                                        Case 2
                                            vRBComboBox1.SelectedItem = vraw(82)
                                            BreakLoop = True
                                            Exit Do
                                        Case 3
                                            vRBComboBox1.SelectedItem = vraw(93)
                                            BreakLoop = True
                                            Exit Do
                                        Case 4
                                            vRBComboBox1.SelectedItem = vraw(104)
                                            BreakLoop = True
                                            Exit Do
                                        Case 5
                                            vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                            BreakLoop = True
                                            Exit Do
                                        Case 6
                                            vRBComboBox1.SelectedItem = vraw(115)
                                            BreakLoop = True
                                            Exit Do
                                        Case 7
                                            vRBComboBox1.SelectedItem = vraw(126)
                                            BreakLoop = True
                                            Exit Do
                                        Case 8
                                            vRBComboBox1.SelectedItem = vraw(137)
                                            BreakLoop = True
                                            Exit Do
                                        Case 9
                                            vRBComboBox1.SelectedItem = vraw(148)
                                            BreakLoop = True
                                            Exit Do
                                        Case 10
                                            vRBComboBox1.SelectedItem = vraw(159)
                                            BreakLoop = True
                                            Exit Do
                                        Case 11
                                            vRBComboBox1.SelectedItem = vraw(170)
                                            BreakLoop = True
                                            Exit Do
                                        Case 12
                                            vRBComboBox1.SelectedItem = vraw(181)
                                            BreakLoop = True
                                            Exit Do
                                        Case 13
                                            vRBComboBox1.SelectedItem = vraw(192)
                                            BreakLoop = True
                                            Exit Do
                                        Case Else
                                            vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                            BreakLoop = True
                                            Exit Do
                                    End Select
                                Else
                                    Counternum = Counternum + 1
                                    If Counternum = 14 Then
                                        Counternum = 0
                                        Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                    End If

                                End If
                            Loop
                        End If

                    ' Rolls 61 to 83, 23 values: prefer the selected QB when his run flag is 1,
                    ' otherwise vraw(412).
                    Case 61 To 83
                        ' Filled by the same rule as tempdnrin in the 1 to 60 branch: the selected
                        ' QB's name if his run flag is 1, otherwise vraw(412). Here a QB name is
                        ' honoured instead of being passed over.
                        Dim Chancyrunner = ""
                        If vQBComboBox1.SelectedItem = vraw(28) Then
                            If CInt(vraw(33)) = 1 Then
                                Chancyrunner = vraw(28)
                            Else
                                Chancyrunner = vraw(412)
                            End If
                        ElseIf vQBComboBox1.SelectedItem = vraw(36) Then
                            If CInt(vraw(41)) = 1 Then
                                Chancyrunner = vraw(36)
                            Else
                                Chancyrunner = vraw(412)
                            End If
                        ElseIf vQBComboBox1.SelectedItem = vraw(44) Then
                            If CInt(vraw(49)) = 1 Then
                                Chancyrunner = vraw(44)
                            Else
                                Chancyrunner = vraw(412)
                            End If
                        ElseIf vQBComboBox1.SelectedItem = vraw(52) Then
                            If CInt(vraw(57)) = 1 Then
                                Chancyrunner = vraw(52)
                            Else
                                Chancyrunner = vraw(412)
                            End If
                        Else
                            Chancyrunner = vraw(412)
                        End If
                        ' The four QB names are tested as one case, so any of them hands the ball
                        ' to the selected QB. Example: the vraw(28) QB is selected with flag 0, so
                        ' Chancyrunner is vraw(412). If vraw(412) equals vraw(44), that case still
                        ' matches and the vraw(28) QB carries. A flagged QB in starters mode
                        ' therefore carries on 23 of 100 rolls.
                        Select Case Chancyrunner
                            ' Any of the four QB names gives the ball to the selected QB. No
                            ' weight is checked, so this works even when slot 5 is 0.
                            Case vraw(28), vraw(36), vraw(44), vraw(52)
                                ' ChancyQb stays False, so no later step in this branch changes
                                ' the pick, and no weight or injury is checked for the QB.
                                vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                            Case vraw(60)
                                If vRB1injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(60)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(71)
                                If vRB2injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(71)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(82)
                                If vRB3injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(82)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(93)
                                If vRB4injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(93)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(104)
                                If vRB5injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(104)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(115)
                                If vWR1injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(115)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(126)
                                If vWR2injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(126)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(137)
                                If vWR3injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(137)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(148)
                                If vWR4injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(148)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(159)
                                If vWR5injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(159)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(170)
                                If vWR6injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(170)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(181)
                                If vWR7injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(181)
                                Else
                                    ChancyQb = True
                                End If
                            Case vraw(192)
                                If vWR8injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(192)
                                Else
                                    ChancyQb = True
                                End If
                            ' Chancyrunner names nobody in these cases, so RB1 is tried if
                            ' healthy.
                            Case Else
                                If vRB1injured = False Then
                                    vRBComboBox1.SelectedItem = vraw(60)
                                Else
                                    ChancyQb = True
                                End If
                        End Select

                        If ChancyQb = True Then
                            ' Still no carrier: try vraw(412) if the runner was someone else,
                            ' otherwise try vraw(411).
                            If Chancyrunner <> vraw(412) Then
                                ' The same first-match lookup, now for vraw(412). If it succeeds,
                                ' ChancyQb is cleared and the vraw(411) retry and the weighted
                                ' loop below do nothing.
                                Select Case vraw(412)
                                    Case vraw(60)
                                        If vRB1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            ChancyQb = False
                                        End If
                                    Case vraw(71)
                                        If vRB2injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(71)
                                            ChancyQb = False
                                        End If
                                    Case vraw(82)
                                        If vRB3injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(82)
                                            ChancyQb = False
                                        End If
                                    Case vraw(93)
                                        If vRB4injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(93)
                                            ChancyQb = False
                                        End If
                                    Case vraw(104)
                                        If vRB5injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(104)
                                            ChancyQb = False
                                        End If
                                    Case vraw(115)
                                        If vWR1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(115)
                                            ChancyQb = False
                                        End If
                                    Case vraw(126)
                                        If vWR2injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(126)
                                            ChancyQb = False
                                        End If
                                    Case vraw(137)
                                        If vWR3injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(137)
                                            ChancyQb = False
                                        End If
                                    Case vraw(148)
                                        If vWR4injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(148)
                                            ChancyQb = False
                                        End If
                                    Case vraw(159)
                                        If vWR5injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(159)
                                            ChancyQb = False
                                        End If
                                    Case vraw(170)
                                        If vWR6injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(170)
                                            ChancyQb = False
                                        End If
                                    Case vraw(181)
                                        If vWR7injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(181)
                                            ChancyQb = False
                                        End If
                                    Case vraw(192)
                                        If vWR8injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(192)
                                            ChancyQb = False
                                        End If
                                    Case Else
                                        If vRB1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            ChancyQb = False
                                        End If
                                End Select
                            Else
                                ' Reached when Chancyrunner was vraw(412) and that player was
                                ' injured, so vraw(411) becomes the second choice.
                                Select Case vraw(411)
                                    Case vraw(60)
                                        If vRB1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            ChancyQb = False
                                        End If
                                    Case vraw(71)
                                        If vRB2injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(71)
                                            ChancyQb = False
                                        End If
                                    Case vraw(82)
                                        If vRB3injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(82)
                                            ChancyQb = False
                                        End If
                                    Case vraw(93)
                                        If vRB4injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(93)
                                            ChancyQb = False
                                        End If
                                    Case vraw(104)
                                        If vRB5injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(104)
                                            ChancyQb = False
                                        End If
                                    Case vraw(115)
                                        If vWR1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(115)
                                            ChancyQb = False
                                        End If
                                    Case vraw(126)
                                        If vWR2injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(126)
                                            ChancyQb = False
                                        End If
                                    Case vraw(137)
                                        If vWR3injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(137)
                                            ChancyQb = False
                                        End If
                                    Case vraw(148)
                                        If vWR4injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(148)
                                            ChancyQb = False
                                        End If
                                    Case vraw(159)
                                        If vWR5injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(159)
                                            ChancyQb = False
                                        End If
                                    Case vraw(170)
                                        If vWR6injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(170)
                                            ChancyQb = False
                                        End If
                                    Case vraw(181)
                                        If vWR7injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(181)
                                            ChancyQb = False
                                        End If
                                    Case vraw(192)
                                        If vWR8injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(192)
                                            ChancyQb = False
                                        End If
                                    Case Else
                                        If vRB1injured = False Then
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            ChancyQb = False
                                        End If
                                End Select
                            End If
                        End If
                        'Check for statistic chance

                        If ChancyQb = True Then
                            ' If that failed, vraw(411) is tried. On the path that already tried
                            ' vraw(411) above, it is simply repeated.
                            Select Case vraw(411)
                                Case vraw(60)
                                    If vRB1injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(60)
                                        ChancyQb = False
                                    End If
                                Case vraw(71)
                                    If vRB2injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(71)
                                        ChancyQb = False
                                    End If
                                Case vraw(82)
                                    If vRB3injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(82)
                                        ChancyQb = False
                                    End If
                                Case vraw(93)
                                    If vRB4injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(93)
                                        ChancyQb = False
                                    End If
                                Case vraw(104)
                                    If vRB5injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(104)
                                        ChancyQb = False
                                    End If
                                Case vraw(115)
                                    If vWR1injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(115)
                                        ChancyQb = False
                                    End If
                                Case vraw(126)
                                    If vWR2injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(126)
                                        ChancyQb = False
                                    End If
                                Case vraw(137)
                                    If vWR3injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(137)
                                        ChancyQb = False
                                    End If
                                Case vraw(148)
                                    If vWR4injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(148)
                                        ChancyQb = False
                                    End If
                                Case vraw(159)
                                    If vWR5injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(159)
                                        ChancyQb = False
                                    End If
                                Case vraw(170)
                                    If vWR6injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(170)
                                        ChancyQb = False
                                    End If
                                Case vraw(181)
                                    If vWR7injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(181)
                                        ChancyQb = False
                                    End If
                                Case vraw(192)
                                    If vWR8injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(192)
                                        ChancyQb = False
                                    End If
                                Case Else
                                    If vRB1injured = False Then
                                        vRBComboBox1.SelectedItem = vraw(60)
                                        ChancyQb = False
                                    End If
                            End Select

                        End If
                        If ChancyQb = True Then
                            ' Last resort by weight, using the roll from the top.
                            Do Until BreakLoop = True
                                ' Counternum is still 0 and Temppickreceiver still holds the roll
                                ' drawn before the mode split, so this pick behaves like the main
                                ' weighted loop.
                                If Temppickreceiver <= tempratinghold(Counternum) Then
                                    Select Case Counternum
                                        Case 0
                                            vRBComboBox1.SelectedItem = vraw(60)
                                            BreakLoop = True
                                            Exit Do
                                        Case 1
                                            vRBComboBox1.SelectedItem = vraw(71)
                                            BreakLoop = True
                                            Exit Do
                                        Case 2
                                            vRBComboBox1.SelectedItem = vraw(82)
                                            BreakLoop = True
                                            Exit Do
                                        Case 3
                                            vRBComboBox1.SelectedItem = vraw(93)
                                            BreakLoop = True
                                            Exit Do
                                        Case 4
                                            vRBComboBox1.SelectedItem = vraw(104)
                                            BreakLoop = True
                                            Exit Do
                                        Case 5
                                            vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                            BreakLoop = True
                                            Exit Do
                                        Case 6
                                            vRBComboBox1.SelectedItem = vraw(115)
                                            BreakLoop = True
                                            Exit Do
                                        Case 7
                                            vRBComboBox1.SelectedItem = vraw(126)
                                            BreakLoop = True
                                            Exit Do
                                        Case 8
                                            vRBComboBox1.SelectedItem = vraw(137)
                                            BreakLoop = True
                                            Exit Do
                                        Case 9
                                            vRBComboBox1.SelectedItem = vraw(148)
                                            BreakLoop = True
                                            Exit Do
                                        Case 10
                                            vRBComboBox1.SelectedItem = vraw(159)
                                            BreakLoop = True
                                            Exit Do
                                        Case 11
                                            vRBComboBox1.SelectedItem = vraw(170)
                                            BreakLoop = True
                                            Exit Do
                                        Case 12
                                            vRBComboBox1.SelectedItem = vraw(181)
                                            BreakLoop = True
                                            Exit Do
                                        Case 13
                                            vRBComboBox1.SelectedItem = vraw(192)
                                            BreakLoop = True
                                            Exit Do
                                        Case Else
                                            vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                            BreakLoop = True
                                            Exit Do
                                    End Select
                                Else
                                    Counternum = Counternum + 1
                                    If Counternum = 14 Then
                                        Counternum = 0
                                        Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                    End If

                                End If
                            Loop
                        End If
                    Case Else
                        ' Rolls 84 to 100, 17 values: a weighted pick that skips the names at
                        ' vraw(411) and vraw(412). BreaknumberRB counts full passes over the 14
                        ' slots.
                        Dim BreaknumberRB As Integer = 0
                        ' Starts at slot 0 with the roll drawn before the mode split. In starters
                        ' mode on a goal-line play, this branch is reached only through rolls 84
                        ' to 100, the same as elsewhere.
                        Do Until BreakLoop = True
                            ' A slot whose running total is below the roll is skipped without
                            ' touching the combo box. Only slots the roll reaches are written to
                            ' vRBComboBox1 and then tested against the two excluded names.
                            If Temppickreceiver <= tempratinghold(Counternum) Then

                                Select Case Counternum
                                    Case 0
                                        vRBComboBox1.SelectedItem = vraw(60)
                                        ' The candidate goes into the combo box before the test,
                                        ' and the test reads the selection back. A rejected name
                                        ' therefore stays selected until the next candidate
                                        ' replaces it. Any selection-changed handler on
                                        ' vRBComboBox1 also runs for rejected names. Because
                                        ' totals only rise, a rejected slot hands the same roll to
                                        ' the next nonzero slot. Example: slots hold 40 (RB1 named
                                        ' by vraw(411)), 70 and 90, and the roll is 25. RB1 is
                                        ' rejected and slot 1 takes the roll if its name is not
                                        ' excluded.
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            ' A wrap caused by a rejection at slot 13 adds to
                                            ' BreaknumberRB, just like a wrap past unreached
                                            ' slots. Repeated rejections therefore also bring on
                                            ' the point where the exclusion is dropped.
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 1
                                        vRBComboBox1.SelectedItem = vraw(71)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 2
                                        vRBComboBox1.SelectedItem = vraw(82)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 3
                                        vRBComboBox1.SelectedItem = vraw(93)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 4
                                        vRBComboBox1.SelectedItem = vraw(104)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    ' The QB slot is screened too. If vraw(411) or vraw(412) holds
                                    ' the selected QB's name, he is rejected like any back and the
                                    ' roll moves on to the receivers.
                                    Case 5
                                        vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 6
                                        vRBComboBox1.SelectedItem = vraw(115)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 7
                                        vRBComboBox1.SelectedItem = vraw(126)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 8
                                        vRBComboBox1.SelectedItem = vraw(137)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 9
                                        vRBComboBox1.SelectedItem = vraw(148)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 10
                                        vRBComboBox1.SelectedItem = vraw(159)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 11
                                        vRBComboBox1.SelectedItem = vraw(170)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 12
                                        vRBComboBox1.SelectedItem = vraw(181)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case 13
                                        vRBComboBox1.SelectedItem = vraw(192)
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                    Case Else
                                        vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                        If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                                            BreakLoop = True
                                            Exit Do
                                        Else
                                            Counternum = Counternum + 1
                                            If Counternum = 14 Then
                                                BreaknumberRB = BreaknumberRB + 1
                                                Counternum = 0
                                                Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                            End If
                                        End If
                                End Select
                            Else
                                ' An unreached slot moves on without writing to the combo box. Its
                                ' wrap also counts as a full pass.
                                Counternum = Counternum + 1
                                If Counternum = 14 Then
                                    BreaknumberRB = BreaknumberRB + 1
                                    Counternum = 0
                                    Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                End If
                            End If
                            ' On the third full pass with no acceptable name, the exclusion of
                            ' vraw(411) and vraw(412) is dropped. This happens when every nonzero
                            ' slot the rolls can reach carries one of those two names, for example
                            ' when only those two backs have any weight.
                            If BreaknumberRB > 2 Then
                                BreaknumberRB = 0
                                Do Until BreakLoop = True
                                    ' Counternum is 0 here because the third wrap just reset it. A
                                    ' fresh roll is drawn before each slot test. Each slot is
                                    ' checked against a new roll instead of one roll walking up
                                    ' the totals.
                                    Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                    ' The chance of a slot being taken is its running total over
                                    ' the grand total, not its own weight. Example: slots hold 10,
                                    ' 20 and 30 with total 30. Slot 0 wins one time in three, slot
                                    ' 1 wins 2/3 of the remaining 2/3, which is 4/9, and slot 2
                                    ' takes the remaining 2/9.
                                    If Temppickreceiver <= tempratinghold(Counternum) Then

                                        Select Case Counternum
                                            Case 0
                                                vRBComboBox1.SelectedItem = vraw(60)
                                                BreakLoop = True
                                                Exit Do
                                            Case 1
                                                vRBComboBox1.SelectedItem = vraw(71)
                                                BreakLoop = True
                                                Exit Do
                                            Case 2
                                                vRBComboBox1.SelectedItem = vraw(82)
                                                BreakLoop = True
                                                Exit Do
                                            Case 3
                                                vRBComboBox1.SelectedItem = vraw(93)
                                                BreakLoop = True
                                                Exit Do
                                            Case 4
                                                vRBComboBox1.SelectedItem = vraw(104)
                                                BreakLoop = True
                                                Exit Do

                                            Case 5
                                                vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                                BreakLoop = True
                                                Exit Do

                                            Case 6
                                                vRBComboBox1.SelectedItem = vraw(115)
                                                BreakLoop = True
                                                Exit Do
                                            Case 7
                                                vRBComboBox1.SelectedItem = vraw(126)
                                                BreakLoop = True
                                                Exit Do
                                            Case 8
                                                vRBComboBox1.SelectedItem = vraw(137)
                                                BreakLoop = True
                                                Exit Do
                                            Case 9
                                                vRBComboBox1.SelectedItem = vraw(148)
                                                BreakLoop = True
                                                Exit Do
                                            Case 10
                                                vRBComboBox1.SelectedItem = vraw(159)
                                                BreakLoop = True
                                                Exit Do
                                            Case 11
                                                vRBComboBox1.SelectedItem = vraw(170)
                                                BreakLoop = True
                                                Exit Do

                                            Case 12
                                                vRBComboBox1.SelectedItem = vraw(181)
                                                BreakLoop = True
                                                Exit Do

                                            Case 13
                                                vRBComboBox1.SelectedItem = vraw(192)
                                                BreakLoop = True
                                                Exit Do
                                            Case Else
                                                vRBComboBox1.SelectedItem = vQBComboBox1.SelectedItem
                                                BreakLoop = True
                                                Exit Do
                                        End Select
                                    Else
                                        Counternum = Counternum + 1
                                        If Counternum = 14 Then
                                            Counternum = 0
                                            Temppickreceiver = Dice.Next(1, tempfatiguewotal + 1)
                                        End If

                                    End If
                                Loop
                            End If
                        Loop
                End Select
            End If
        End If

        ' Roll of 1 to 100 for the run direction. It must follow the carrier pick, because the
        ' branches below look at who carries.
        TotalOfCatches = Dice.Next(1, 101)
        ' Inbounds is tested first, so if both boxes are checked Inbounds decides. With neither
        ' box checked, the last branch uses fixed odds.
        If Inbounds.Checked = True Then
            ' The same yardline 99 or Distance 1 test as the goal-line keeper, but decided with
            ' the separate TotalOfCatches roll, so the two outcomes are independent.
            If Distance = 1 Or yardline = 99 Then
                ' When yardline is 99 or Distance is 1, rolls 1 to 90 use the carrier rule below
                ' and 91 to 100 give index 0.
                If TotalOfCatches <= 90 Then
                    ' The carrier is read back from vRBComboBox1, so this sees whatever the pick
                    ' left selected, including a QB copied in by the goal-line keeper roll.
                    ' Example: a QB keeper named by neither vraw(411) nor vraw(412), and by no
                    ' receiver entry, gets index 3 when Runtype has four items.
                    If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                        ' A carrier named by one of the receiver entries (115 to 192) gets 0, 1 or
                        ' 2. Dice.Next(0, 3) never returns 3.
                        If vRBComboBox1.SelectedItem = vraw(115) Or vRBComboBox1.SelectedItem = vraw(126) Or vRBComboBox1.SelectedItem = vraw(137) Or vRBComboBox1.SelectedItem = vraw(148) Or vRBComboBox1.SelectedItem = vraw(159) Or vRBComboBox1.SelectedItem = vraw(170) Or vRBComboBox1.SelectedItem = vraw(181) Or vRBComboBox1.SelectedItem = vraw(192) Then
                            Runtype.SelectedIndex = Dice.Next(0, 3)
                        Else
                            ' Index 3 exists only when Runtype holds at least four items. Setting
                            ' SelectedIndex past the last item throws ArgumentOutOfRangeException.
                            If Runtype.Items.Count < 4 Then
                                Runtype.SelectedIndex = 0
                            Else
                                Runtype.SelectedIndex = 3
                            End If
                        End If
                    Else
                        ' The vraw(411) and vraw(412) carriers are screened out before the
                        ' receiver test. So even a receiver with one of those names gets 3 or 0
                        ' here, not a random index.
                        If Runtype.Items.Count < 4 Then
                            Runtype.SelectedIndex = 0
                        Else
                            Runtype.SelectedIndex = 3
                        End If
                    End If
                Else
                    Runtype.SelectedIndex = 0
                End If
            Else
                ' Inbounds with neither yardline 99 nor Distance 1 always gives 0.
                Runtype.SelectedIndex = 0
            End If
        ElseIf OutofBounds.Checked = True Then
            ' Rolls 1 to 80 give index 2 and 81 to 100 give index 1.
            If TotalOfCatches <= 80 Then
                Runtype.SelectedIndex = 2
            Else
                Runtype.SelectedIndex = 1
            End If
        Else
            If Distance = 1 Or yardline = 99 Then
                ' Rolls 1 to 82 use the carrier rule. The other 18 split six each: 83 to 88 give
                ' 0, 89 to 94 give 1, 95 to 100 give 2.
                If TotalOfCatches <= 82 Then
                    ' The same carrier rule as the Inbounds branch, here over rolls 1 to 82
                    ' instead of 1 to 90.
                    If vRBComboBox1.SelectedItem <> vraw(411) And vRBComboBox1.SelectedItem <> vraw(412) Then
                        If vRBComboBox1.SelectedItem = vraw(115) Or vRBComboBox1.SelectedItem = vraw(126) Or vRBComboBox1.SelectedItem = vraw(137) Or vRBComboBox1.SelectedItem = vraw(148) Or vRBComboBox1.SelectedItem = vraw(159) Or vRBComboBox1.SelectedItem = vraw(170) Or vRBComboBox1.SelectedItem = vraw(181) Or vRBComboBox1.SelectedItem = vraw(192) Then
                            Runtype.SelectedIndex = Dice.Next(0, 3)
                        Else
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
                Else
                    If TotalOfCatches <= 88 Then
                        Runtype.SelectedIndex = 0
                    ElseIf TotalOfCatches <= 94 Then
                        Runtype.SelectedIndex = 1
                    Else
                        Runtype.SelectedIndex = 2
                    End If
                End If
            Else
                ' Rolls 1 to 34 give 0, 35 to 68 give 1, 69 to 100 give 2, which is 34%, 34% and
                ' 32%.
                If TotalOfCatches <= 34 Then
                    Runtype.SelectedIndex = 0
                ElseIf TotalOfCatches <= 68 Then
                    Runtype.SelectedIndex = 1
                Else
                    Runtype.SelectedIndex = 2
                End If
            End If
        End If
        ' Runs after every choice above so it can override them, including index 3 and the random
        ' receiver index. It applies when Down is 1 or 2 and yardline is under 3, unless
        ' OutofBounds is checked.
        If (Down < 3 And yardline < 3) And OutofBounds.Checked = False Then
            ' Example: neither box is checked, Down is 2, yardline is 2 and Distance is 1. A roll
            ' of 50 with an RB carrier named by neither vraw(411) nor vraw(412) gives index 3
            ' above, and this line then resets it to 0.
            Runtype.SelectedIndex = 0
        End If
        ' Runs the play with both the carrier and Runtype already set, so this call must stay
        ' last. It passes Nothing for sender and e, so the handler must not use them.
        Vr1_Click(Nothing, Nothing)
    End Sub


    
End Class
