' Rolls a random set of season figures for one player and writes them into the form's
' create-prefixed fields, scaling counts by the value selected in SeasonLength. Kstatcreate first
' draws a kind that decides which groups are filled: the CAR/CARYDS group, the ATT/REC/INTER split
' group, or both. Within the split group each value is derived from ones rolled before it, so the
' order of the Select blocks matters, and createTD is chosen last from the sack and REC yard
' results. TKL and EXP are rolled for every kind, and all randomness comes from the shared Dice
' object.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is returned; callers read the create fields afterwards. Fields a branch does not
    ''' assign keep whatever value they held from an earlier call, so a kind-1 roll leaves the
    ''' ATT/REC group as it was and a kind-2 roll leaves createCARYDS as it was.
    ''' </summary>
    Public Sub Kstatcreate()
        Dim myKND As Integer
        ' Next's upper bound is exclusive, so this draws 1, 2 or 3. A 1 fills only the CAR group,
        ' a 2 fills only the split group, and a 3 falls to the Else branch that fills both. myKND
        ' is then reused for every later percentile draw.
        myKND = Dice.Next(1, 4)
        Dim myATT As Integer = 0
        If myKND = 1 Then
            ' createTD is set to zero here because this branch never reaches the TD selection
            ' below.
            createTD = 0
            ' A percentile draw from 1 to 100 picks a multiplier for SeasonLength. For example, a
            ' draw of 20 with a season of 16 gives 5 * 16 = 80.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 4
                    createCAR = (6 * SeasonLength.SelectedItem)
                Case 5 To 37
                    createCAR = (5 * SeasonLength.SelectedItem)
                Case 38 To 66
                    createCAR = (4 * SeasonLength.SelectedItem)
                Case 67 To 82
                    createCAR = (3 * SeasonLength.SelectedItem)
                ' A draw of 82 is already taken by the 67 To 82 case above, because Select Case
                ' uses the first matching case, so this case in effect covers 83 to 87.
                Case 82 To 87
                    createCAR = (2 * SeasonLength.SelectedItem)
                Case 88 To 97
                    createCAR = (SeasonLength.SelectedItem)
                Case Else
                    createCAR = (0.5 * SeasonLength.SelectedItem)
            End Select
            ' Yards scale createCAR by 42 to 50 per unit. Continuing the example, 80 with a draw
            ' of 30 gives 80 * 44 = 3520.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 10
                    createCARYDS = (createCAR * 42)
                Case 11 To 43
                    createCARYDS = (createCAR * 44)
                Case 44 To 79
                    createCARYDS = (createCAR * 46)
                Case 80 To 96
                    createCARYDS = (createCAR * 48)
                Case Else
                    createCARYDS = (createCAR * 50)
            End Select
        ElseIf myKND = 2 Then
            ' Only createCAR is zeroed in this branch; createCARYDS is not touched.
            createCAR = 0
            ' myATT is a local pool that createATT, createREC and createINTER split among
            ' themselves, sized from one to four times the season length.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 3
                    myATT = (4 * SeasonLength.SelectedItem)
                Case 4 To 8
                    myATT = (3 * SeasonLength.SelectedItem)
                ' Most draws, 9 to 89, give a pool of twice the season length.
                Case 9 To 89
                    myATT = (2 * SeasonLength.SelectedItem)
                Case Else
                    myATT = (1 * SeasonLength.SelectedItem)
            End Select
            ' createATT takes 10 to 50 percent of the pool.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 3
                    createATT = (myATT * 0.5)
                Case 4 To 13
                    createATT = (myATT * 0.4)
                Case 14 To 49
                    createATT = (myATT * 0.3)
                Case 50 To 82
                    createATT = (myATT * 0.2)
                Case Else
                    createATT = (myATT * 0.1)
            End Select
            ' createREC takes 40 to 100 percent of the pool, so together with createATT it can
            ' overshoot the pool; the check below trims it.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 3
                    createREC = (myATT * 1)
                Case 4
                    createREC = (myATT * 0.9)
                Case 5 To 9
                    createREC = (myATT * 0.8)
                Case 10 To 27
                    createREC = (myATT * 0.7)
                Case 28 To 82
                    createREC = (myATT * 0.6)
                Case 83 To 94
                    createREC = (myATT * 0.5)
                Case Else
                    createREC = (myATT * 0.4)
            End Select
            ' Keeps createATT + createREC within myATT so createINTER cannot go negative. Example:
            ' with a pool of 20, createATT at 0.5 gives 10 and createREC at 0.6 gives 12. The sum
            ' of 22 exceeds 20, so createREC becomes 10 and createINTER is 0. With createATT at
            ' 0.2 (4) and createREC at 0.6 (12), no trim happens and createINTER is 4.
            If (createATT + createREC) > myATT Then
                createREC = (myATT - createATT)
            End If
            createINTER = (myATT - createREC - createATT)
            ' createCOM never exceeds createATT. Draws 1 to 81 copy it, and the rest scale it by a
            ' second random fraction. Next(90, 100) / 100 yields 0.90 to 0.99 because / is
            ' floating-point division.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 81
                    createCOM = createATT
                Case 82
                    createCOM = (createATT * (Dice.Next(90, 100) / 100))
                Case 83 To 90
                    createCOM = (createATT * (Dice.Next(80, 90) / 100))
                Case Else
                    createCOM = (createATT * (Dice.Next(70, 80) / 100))
            End Select
            ' createRECYDS is createREC scaled down by bands of random fractions, from all of it
            ' to 0.30–0.39 of it. A draw of 100 sets it to zero, which feeds the TD choice below.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 10
                    createRECYDS = (createREC)
                Case 11 To 39
                    createRECYDS = (createREC * (Dice.Next(90, 100) / 100))
                Case 40 To 59
                    createRECYDS = (createREC * (Dice.Next(80, 90) / 100))
                Case 60 To 76
                    createRECYDS = (createREC * (Dice.Next(70, 80) / 100))
                Case 77 To 83
                    createRECYDS = (createREC * (Dice.Next(60, 70) / 100))
                Case 84 To 91
                    createRECYDS = (createREC * (Dice.Next(50, 60) / 100))
                Case 92
                    createRECYDS = (createREC * (Dice.Next(40, 50) / 100))
                Case 93 To 99
                    createRECYDS = (createREC * (Dice.Next(30, 40) / 100))
                Case Else
                    createRECYDS = 0
            End Select
            ' createSACK is a share of createINTER, from all of it down to a fifth. Draws of 80 or
            ' above give zero, and it is also zero whenever createINTER is zero.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 25
                    createSACK = (createINTER)
                Case 26 To 28
                    createSACK = (createINTER * (Dice.Next(87, 99) / 100))
                Case 29 To 33
                    createSACK = (createINTER * (Dice.Next(67, 87) / 100))
                Case 34 To 44
                    createSACK = (createINTER * (Dice.Next(51, 67) / 100))
                Case 45 To 66
                    createSACK = (createINTER * 0.5)
                Case 67 To 69
                    createSACK = (createINTER * 0.4)
                Case 70 To 76
                    createSACK = (createINTER * 0.33333333333333)
                Case 77 To 79
                    createSACK = (createINTER * 0.2)
                Case Else
                    createSACK = (0)
            End Select
            ' The three conditions cover every combination, so createTD is always assigned here.
            ' It is 29 when both values are zero, 50 to 70 when createSACK is nonzero, and 45 to
            ' 49 when only createRECYDS is nonzero.
            If createSACK = 0 And createRECYDS = 0 Then
                createTD = 29
            ElseIf createSACK <> 0 Then
                ' This inner percentile favours 50 to 55 (74 draws), then 56 to 59 (20 draws) and
                ' 60 to 63 (5 draws). A draw of 100 widens the range to 60 to 70.
                myKND = Dice.Next(1, 101)
                Select Case myKND
                    Case 1 To 74
                        createTD = Dice.Next(50, 56)
                    Case 75 To 94
                        createTD = Dice.Next(56, 60)
                    Case 95 To 99
                        createTD = Dice.Next(60, 64)
                    Case Else
                        createTD = Dice.Next(60, 71)
                End Select
            ElseIf createSACK = 0 And createRECYDS <> 0 Then
                createTD = Dice.Next(45, 50)
            End If
        Else
            ' Both groups are rolled here with the same tables as the two branches above, CAR
            ' first and then the split. Because of that, createTD is set by the split logic rather
            ' than left at zero.
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 4
                    createCAR = (6 * SeasonLength.SelectedItem)
                Case 5 To 37
                    createCAR = (5 * SeasonLength.SelectedItem)
                Case 38 To 66
                    createCAR = (4 * SeasonLength.SelectedItem)
                Case 67 To 82
                    createCAR = (3 * SeasonLength.SelectedItem)
                ' The same first-match rule as earlier applies: 82 is caught by the preceding
                ' case.
                Case 82 To 87
                    createCAR = (2 * SeasonLength.SelectedItem)
                Case 88 To 97
                    createCAR = (SeasonLength.SelectedItem)
                Case Else
                    createCAR = (0.5 * SeasonLength.SelectedItem)
            End Select
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 10
                    createCARYDS = (createCAR * 42)
                Case 11 To 43
                    createCARYDS = (createCAR * 44)
                Case 44 To 79
                    createCARYDS = (createCAR * 46)
                Case 80 To 96
                    createCARYDS = (createCAR * 48)
                Case Else
                    createCARYDS = (createCAR * 50)
            End Select
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 3
                    myATT = (4 * SeasonLength.SelectedItem)
                Case 4 To 8
                    myATT = (3 * SeasonLength.SelectedItem)
                Case 9 To 89
                    myATT = (2 * SeasonLength.SelectedItem)
                Case Else
                    myATT = (1 * SeasonLength.SelectedItem)
            End Select
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 3
                    createATT = (myATT * 0.5)
                Case 4 To 13
                    createATT = (myATT * 0.4)
                Case 14 To 49
                    createATT = (myATT * 0.3)
                Case 50 To 82
                    createATT = (myATT * 0.2)
                Case Else
                    createATT = (myATT * 0.1)
            End Select
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 3
                    createREC = (myATT * 1)
                Case 4
                    createREC = (myATT * 0.9)
                Case 5 To 9
                    createREC = (myATT * 0.8)
                Case 10 To 27
                    createREC = (myATT * 0.7)
                Case 28 To 82
                    createREC = (myATT * 0.6)
                Case 83 To 94
                    createREC = (myATT * 0.5)
                Case Else
                    createREC = (myATT * 0.4)
            End Select
            ' This is the same trim as above, keeping createINTER non-negative.
            If (createATT + createREC) > myATT Then
                createREC = (myATT - createATT)
            End If
            createINTER = (myATT - createREC - createATT)
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 81
                    createCOM = createATT
                Case 82
                    createCOM = (createATT * (Dice.Next(90, 100) / 100))
                Case 83 To 90
                    createCOM = (createATT * (Dice.Next(80, 90) / 100))
                Case Else
                    createCOM = (createATT * (Dice.Next(70, 80) / 100))
            End Select
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 10
                    createRECYDS = (createREC)
                Case 11 To 39
                    createRECYDS = (createREC * (Dice.Next(90, 100) / 100))
                Case 40 To 59
                    createRECYDS = (createREC * (Dice.Next(80, 90) / 100))
                Case 60 To 76
                    createRECYDS = (createREC * (Dice.Next(70, 80) / 100))
                Case 77 To 83
                    createRECYDS = (createREC * (Dice.Next(60, 70) / 100))
                Case 84 To 91
                    createRECYDS = (createREC * (Dice.Next(50, 60) / 100))
                Case 92
                    createRECYDS = (createREC * (Dice.Next(40, 50) / 100))
                Case 93 To 99
                    createRECYDS = (createREC * (Dice.Next(30, 40) / 100))
                Case Else
                    createRECYDS = 0
            End Select
            myKND = Dice.Next(1, 101)
            Select Case myKND
                Case 1 To 25
                    createSACK = (createINTER)
                Case 26 To 28
                    createSACK = (createINTER * (Dice.Next(87, 99) / 100))
                Case 29 To 33
                    createSACK = (createINTER * (Dice.Next(67, 87) / 100))
                Case 34 To 44
                    createSACK = (createINTER * (Dice.Next(51, 67) / 100))
                Case 45 To 66
                    createSACK = (createINTER * 0.5)
                Case 67 To 69
                    createSACK = (createINTER * 0.4)
                Case 70 To 76
                    createSACK = (createINTER * 0.33333333333333)
                Case 77 To 79
                    createSACK = (createINTER * 0.2)
                Case Else
                    createSACK = (0)
            End Select
            ' This is the same exhaustive three-way choice of createTD as in the kind-2 branch.
            If createSACK = 0 And createRECYDS = 0 Then
                createTD = 29
            ElseIf createSACK <> 0 Then
                myKND = Dice.Next(1, 101)
                Select Case myKND
                    Case 1 To 74
                        createTD = Dice.Next(50, 56)
                    Case 75 To 94
                        createTD = Dice.Next(56, 60)
                    Case 95 To 99
                        createTD = Dice.Next(60, 64)
                    Case Else
                        createTD = Dice.Next(60, 71)
                End Select
            ElseIf createSACK = 0 And createRECYDS <> 0 Then
                createTD = Dice.Next(45, 50)
            End If
        End If
        ' This runs for every kind. Draws 7 to 92 land in 50 to 79, and a draw of 99 or 100 gives
        ' the widest, lowest band of 10 to 39.
        myKND = Dice.Next(1, 101)
        Select Case myKND
            Case 1 To 5
                createTKL = Dice.Next(90, 96)
            Case 6
                createTKL = Dice.Next(80, 90)
            Case 7 To 27
                createTKL = Dice.Next(70, 80)
            Case 28 To 54
                createTKL = Dice.Next(60, 70)
            Case 55 To 92
                createTKL = Dice.Next(50, 60)
            Case 93 To 98
                createTKL = Dice.Next(40, 50)
            Case Else
                createTKL = Dice.Next(10, 40)
        End Select
        ' A draw of 9 or 10 out of 1 to 10, two chances in ten, allows createEXP from 0 to 10.
        ' Otherwise it is limited to 0 to 4.
        myKND = Dice.Next(1, 11)
        If myKND > 8 Then
            createEXP = Dice.Next(0, 11)
        Else
            createEXP = Dice.Next(0, 5)
        End If
    End Sub
End Class
