' Generates random season statistics for two kinds of player and writes the results into
' form-level create fields rather than returning them. DLstatcreate rolls a per-game tackle rate
' first, then derives tackles for loss and sacks from either the tackle total or the selected
' season length. KRstatcreate decides whether the player returns kicks, punts or both, then sizes
' return counts and yards from the season length. Both methods draw every roll from the shared
' Dice object and read SeasonLength.SelectedItem, so a season length must be selected before
' either is called. Both end with the same experience roll.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills createTACKLE, createTFL, createSACK, createINTER and createEXP. The tackle total must
    ''' be set first because the short-season tables multiply it.
    ''' </summary>
    Public Sub DLstatcreate()
        ' Percentile roll for tackles per game: 1 gives 6, 2–5 give 5, 6–20 give 4 and 21–56 give
        ' 3. Every higher roll gives 2. The rate is multiplied by the selected season length.
        Dim i As Integer = Dice.Next(1, 101)
        Select Case i
            Case 1
                createTACKLE = 6 * SeasonLength.SelectedItem
            Case 2 To 5
                createTACKLE = 5 * SeasonLength.SelectedItem
            Case 6 To 20
                createTACKLE = 4 * SeasonLength.SelectedItem
            Case 21 To 56
                createTACKLE = 3 * SeasonLength.SelectedItem
            Case Else
                createTACKLE = 2 * SeasonLength.SelectedItem
        End Select
        ' Adds noise that is positive on average: twice one Dice.Next(1, length) draw minus
        ' another. For example, a 12-game season with a base roll of 30 starts at 36, and draws of
        ' 5 and 9 make it 36 + 10 - 9 = 37.
        createTACKLE = createTACKLE + (2 * Dice.Next(1, SeasonLength.SelectedItem)) - Dice.Next(1, SeasonLength.SelectedItem)
        ' The noise can push a low total below one, so the total is floored at 1 tackle.
        If createTACKLE < 1 Then
            createTACKLE = 1
        End If
        ' Seasons shorter than 9 games derive tackles for loss and sacks as fractions of the
        ' tackle total. Longer seasons multiply the season length instead, so those stats do not
        ' follow the tackle roll.
        If SeasonLength.SelectedItem < 9 Then
            ' Low rolls give the largest share: 1–5 take 43% of tackles, and the share steps down
            ' to 1% for 91–93. Rolls above 93 give none. With 20 tackles and a roll of 12, the
            ' product is 20 * 0.28 = 5.6.
            i = Dice.Next(1, 101)
            Select Case i
                Case 1 To 5
                    createTFL = createTACKLE * 0.43
                Case 6
                    createTFL = createTACKLE * 0.4
                Case 7
                    createTFL = createTACKLE * 0.37
                Case 8
                    createTFL = createTACKLE * 0.34
                Case 9
                    createTFL = createTACKLE * 0.31
                Case 10 To 15
                    createTFL = createTACKLE * 0.28
                Case 16 To 20
                    createTFL = createTACKLE * 0.25
                Case 21 To 28
                    createTFL = createTACKLE * 0.22
                Case 29 To 35
                    createTFL = createTACKLE * 0.19
                Case 36 To 47
                    createTFL = createTACKLE * 0.16
                Case 48 To 58
                    createTFL = createTACKLE * 0.13
                Case 59 To 66
                    createTFL = createTACKLE * 0.1
                Case 67 To 78
                    createTFL = createTACKLE * 0.07
                Case 79 To 90
                    createTFL = createTACKLE * 0.04
                Case 91 To 93
                    createTFL = createTACKLE * 0.01
                Case Else
                    createTFL = 0
            End Select
            ' Independent roll on a similar table: a 1 gives 35% of tackles, and the share falls
            ' to 1% for 64–80. Rolls above 80 give no sacks.
            i = Dice.Next(1, 101)
            Select Case i
                Case 1
                    createSACK = createTACKLE * 0.35
                Case 2
                    createSACK = createTACKLE * 0.33
                Case 3
                    createSACK = createTACKLE * 0.31
                Case 4
                    createSACK = createTACKLE * 0.29
                Case 5
                    createSACK = createTACKLE * 0.27
                Case 6
                    createSACK = createTACKLE * 0.25
                Case 7 To 11
                    createSACK = createTACKLE * 0.23
                Case 12 To 13
                    createSACK = createTACKLE * 0.21
                Case 14 To 16
                    createSACK = createTACKLE * 0.19
                Case 17 To 18
                    createSACK = createTACKLE * 0.17
                Case 19
                    createSACK = createTACKLE * 0.15
                Case 20 To 21
                    createSACK = createTACKLE * 0.13
                Case 22
                    createSACK = createTACKLE * 0.11
                Case 23 To 24
                    createSACK = createTACKLE * 0.09
                Case 25 To 29
                    createSACK = createTACKLE * 0.07
                Case 30 To 33
                    createSACK = createTACKLE * 0.05
                Case 34 To 63
                    createSACK = createTACKLE * 0.03
                Case 64 To 80
                    createSACK = createTACKLE * 0.01
                Case Else
                    createSACK = 0
            End Select
            ' Interceptions are set to zero in both branches.
            createINTER = 0
        Else
            ' In this branch the multiplier is a per-game rate. A 10-game season rolling 30 gets
            ' 10 * 0.42 = 4.2, and rolls above 93 give none.
            i = Dice.Next(1, 101)
            Select Case i
                Case 1
                    createTFL = SeasonLength.SelectedItem * 1.06
                Case 2
                    createTFL = SeasonLength.SelectedItem * 1
                Case 3
                    createTFL = SeasonLength.SelectedItem * 0.94
                Case 4 To 5
                    createTFL = SeasonLength.SelectedItem * 0.82
                Case 6 To 8
                    createTFL = SeasonLength.SelectedItem * 0.75
                Case 9 To 14
                    createTFL = SeasonLength.SelectedItem * 0.63
                Case 15 To 24
                    createTFL = SeasonLength.SelectedItem * 0.5
                Case 25 To 40
                    createTFL = SeasonLength.SelectedItem * 0.42
                Case 41 To 61
                    createTFL = SeasonLength.SelectedItem * 0.32
                Case 62 To 74
                    createTFL = SeasonLength.SelectedItem * 0.25
                Case 75 To 85
                    createTFL = SeasonLength.SelectedItem * 0.13
                Case 86 To 93
                    createTFL = SeasonLength.SelectedItem * 0.07
                Case Else
                    createTFL = 0
            End Select
            ' Sacks per game run from 1.0 on rolls 1–4 down to 0.07 for 56–80. Rolls above 80 give
            ' zero.
            i = Dice.Next(1, 101)
            Select Case i
                Case 1 To 4
                    createSACK = SeasonLength.SelectedItem * 1
                Case 5
                    createSACK = SeasonLength.SelectedItem * 0.94
                Case 6
                    createSACK = SeasonLength.SelectedItem * 0.88
                Case 7
                    createSACK = SeasonLength.SelectedItem * 0.82
                Case 8
                    createSACK = SeasonLength.SelectedItem * 0.75
                Case 9
                    createSACK = SeasonLength.SelectedItem * 0.69
                Case 10
                    createSACK = SeasonLength.SelectedItem * 0.63
                Case 11
                    createSACK = SeasonLength.SelectedItem * 0.57
                Case 12 To 13
                    createSACK = SeasonLength.SelectedItem * 0.5
                Case 14 To 17
                    createSACK = SeasonLength.SelectedItem * 0.44
                Case 18 To 19
                    createSACK = SeasonLength.SelectedItem * 0.38
                Case 20 To 22
                    createSACK = SeasonLength.SelectedItem * 0.32
                Case 23 To 24
                    createSACK = SeasonLength.SelectedItem * 0.25
                Case 25 To 38
                    createSACK = SeasonLength.SelectedItem * 0.19
                Case 39 To 55
                    createSACK = SeasonLength.SelectedItem * 0.13
                Case 56 To 80
                    createSACK = SeasonLength.SelectedItem * 0.07
                Case Else
                    createSACK = 0
            End Select
            createINTER = 0

        End If
        ' Experience roll shared with KRstatcreate. A 9 or 10 on Dice.Next(1, 11) uses the wider
        ' Dice.Next(0, 11) range, and any other result uses Dice.Next(0, 5).
        i = Dice.Next(1, 11)
        If i > 8 Then
            createEXP = Dice.Next(0, 11)
        Else
            createEXP = Dice.Next(0, 5)
        End If
    End Sub
    ''' <summary>
    ''' Sets return counts and yards. A roll of 2 makes a kick returner only, 1 makes a punt
    ''' returner only, and any other result makes the player return both.
    ''' </summary>
    Public Sub KRstatcreate()
        Dim roll As Integer
        roll = Dice.Next(1, 4)
        If roll = 2 Then
            ' The per-game count from Dice.Next(1, 3) is multiplied by the season length.
            createKR = Dice.Next(1, 3) * SeasonLength.SelectedItem
            ' Average yards per kick return range from 30 on rolls 1–6 down to 18 above 66. For 12
            ' games at 2 per game, 24 returns and a roll of 40 give 24 * 21 = 504 yards.
            roll = Dice.Next(1, 101)
            Select Case roll
                Case 1 To 6
                    createKRYDS = createKR * 30
                Case 7 To 17
                    createKRYDS = createKR * 27
                Case 18 To 35
                    createKRYDS = createKR * 24
                Case 36 To 66
                    createKRYDS = createKR * 21
                Case Else
                    createKRYDS = createKR * 18
            End Select
            ' Zeroes the punt return count so a kick-only player shows no punt returns.
            createPR = 0
        ElseIf roll = 1 Then
            createPR = Dice.Next(1, 3) * SeasonLength.SelectedItem
            ' Punt return average runs from 15 yards on rolls 1–3 down to 3 yards above 66.
            roll = Dice.Next(1, 101)
            Select Case roll
                Case 1 To 3
                    createPRYDS = createPR * 15
                Case 4 To 6
                    createPRYDS = createPR * 12
                Case 7 To 35
                    createPRYDS = createPR * 9
                Case 36 To 66
                    createPRYDS = createPR * 6
                Case Else
                    createPRYDS = createPR * 3
            End Select
            ' Zeroes the kick return count for a punt-only player.
            createKR = 0
        Else
            ' The combined case repeats both tables with independent rolls, so kick and punt
            ' counts and averages can differ.
            createKR = Dice.Next(1, 3) * SeasonLength.SelectedItem
            roll = Dice.Next(1, 101)
            Select Case roll
                Case 1 To 6
                    createKRYDS = createKR * 30
                Case 7 To 17
                    createKRYDS = createKR * 27
                Case 18 To 35
                    createKRYDS = createKR * 24
                Case 36 To 66
                    createKRYDS = createKR * 21
                Case Else
                    createKRYDS = createKR * 18
            End Select
            ' Punt returns are sized with a fresh per-game draw rather than reusing the kick
            ' return count.
            createPR = Dice.Next(1, 3) * SeasonLength.SelectedItem
            roll = Dice.Next(1, 101)
            Select Case roll
                Case 1 To 3
                    createPRYDS = createPR * 15
                Case 4 To 6
                    createPRYDS = createPR * 12
                Case 7 To 35
                    createPRYDS = createPR * 9
                Case 36 To 66
                    createPRYDS = createPR * 6
                Case Else
                    createPRYDS = createPR * 3
            End Select
        End If
        ' Same experience roll as at the end of DLstatcreate: a 9 or 10 on the ten-sided roll
        ' picks the wider range.
        roll = Dice.Next(1, 11)
        If roll > 8 Then
            createEXP = Dice.Next(0, 11)
        Else
            createEXP = Dice.Next(0, 5)
        End If
    End Sub

End Class
