' Rolls a random season stat line and stores it in the form's create fields: a tackle total scaled
' by the selected season length, then tackles for loss, sacks and interceptions, then an
' experience value. Each figure comes from a percentile roll looked up in a Select Case table of
' multipliers, so the weighting lives in the case ranges. Tackles are drawn first because, for
' seasons under nine games, the other three stats are fractions of that tackle total; longer
' seasons scale them by the season length instead. The code relies on SeasonLength holding a
' numeric length of at least one game, since that value is passed to Dice.Next as an exclusive
' upper bound.
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes its results to createTACKLE, createTFL, createSACK, createINTER and createEXP instead
    ''' of returning them; every path assigns all five, so each call overwrites the previous stat
    ''' line.
    ''' </summary>
    Public Sub LBstatcreate()
        ' Dice.Next(1, 101) yields 1 to 100, so each case width is its percent chance; for
        ' example, 12 to 31 covers 20 of 100 rolls for seven tackles per game.
        Dim select1 = Dice.Next(1, 101)
        Select Case select1
            Case 1 To 2
                createTACKLE = 10 * (SeasonLength.SelectedItem)
            Case 3 To 4
                createTACKLE = 9 * (SeasonLength.SelectedItem)
            Case 5 To 11
                createTACKLE = 8 * (SeasonLength.SelectedItem)
            Case 12 To 31
                createTACKLE = 7 * (SeasonLength.SelectedItem)
            Case 32 To 48
                createTACKLE = 6 * (SeasonLength.SelectedItem)
            Case 49 To 61
                createTACKLE = 5 * (SeasonLength.SelectedItem)
            Case 62 To 73
                createTACKLE = 4 * (SeasonLength.SelectedItem)
            ' The earlier 62 to 73 case catches 72 and 73 first, so this three-per-game case takes
            ' effect on 74 to 82, and 83 to 100 falls through to two per game.
            Case 72 To 82
                createTACKLE = 3 * (SeasonLength.SelectedItem)
            Case Else
                createTACKLE = 2 * (SeasonLength.SelectedItem)
        End Select
        ' Adds three times one roll and subtracts another, each from 1 to SelectedItem minus 1
        ' because the upper bound is exclusive; with a 10-game season and a base of 70, the total
        ' lands between 64 and 96.
        createTACKLE = createTACKLE + (3 * Dice.Next(1, SeasonLength.SelectedItem)) - (Dice.Next(1, SeasonLength.SelectedItem))
        ' Floors tackles at one so the fraction-based stats below start from a positive count.
        If createTACKLE < 1 Then createTACKLE = 1
        ' Under nine games, tackles for loss, sacks and interceptions are fractions of the tackle
        ' total just rolled; from nine games up they are fractions of the season length and do not
        ' depend on tackles.
        If SeasonLength.SelectedItem < 9 Then
            ' Rolls of 97 to 100 give no tackles for loss, and the rates do not fall steadily with
            ' the roll, since roll 2 gives 0.4 while roll 1 gives 0.32. Example: 50 tackles and a
            ' roll of 30 give 50 * 0.1 = 5.
            Select Case Dice.Next(1, 101)
                Case 1
                    createTFL = createTACKLE * 0.32
                Case 2
                    createTFL = createTACKLE * 0.4
                Case 3 To 5
                    createTFL = createTACKLE * 0.3
                Case 6
                    createTFL = createTACKLE * 0.28
                Case 7 To 8
                    createTFL = createTACKLE * 0.26
                Case 9 To 11
                    createTFL = createTACKLE * 0.25
                Case 12 To 16
                    createTFL = createTACKLE * 0.18
                Case 17 To 20
                    createTFL = createTACKLE * 0.16
                Case 21 To 28
                    createTFL = createTACKLE * 0.12
                Case 29 To 35
                    createTFL = createTACKLE * 0.1
                Case 36 To 45
                    createTFL = createTACKLE * 0.08
                Case 46 To 53
                    createTFL = createTACKLE * 0.07
                Case 54 To 62
                    createTFL = createTACKLE * 0.06
                Case 63 To 72
                    createTFL = createTACKLE * 0.05
                Case 73 To 82
                    createTFL = createTACKLE * 0.04
                Case 83 To 92
                    createTFL = createTACKLE * 0.03
                Case 93 To 96
                    createTFL = createTACKLE * 0.02
                Case Else
                    createTFL = 0
            End Select
            ' Sacks are zero on 81 to 100, a one-in-five chance, and 34 to 63 is the broadest band
            ' at 3 percent of tackles.
            Select Case Dice.Next(1, 101)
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
            ' Interceptions are zero on 60 to 100, which is 41 of 100 rolls.
            Select Case Dice.Next(1, 101)
                Case 1 To 5
                    createINTER = createTACKLE * 0.07
                Case 6 To 21
                    createINTER = createTACKLE * 0.05
                Case 22 To 26
                    createINTER = createTACKLE * 0.04
                Case 27 To 31
                    createINTER = createTACKLE * 0.03
                Case 32 To 39
                    createINTER = createTACKLE * 0.02
                Case 40 To 59
                    createINTER = createTACKLE * 0.01
                Case Else
                    createINTER = 0
            End Select
        Else
            ' These rates multiply the season length, so roll 1 gives one tackle for loss per
            ' game. For a 12-game season, a roll of 20 gives 12 * 0.5 = 6, and rolls of 86 to 100
            ' give zero.
            Select Case Dice.Next(1, 101)
                Case 1
                    createTFL = (SeasonLength.SelectedItem) * 1
                Case 2 To 3
                    createTFL = (SeasonLength.SelectedItem) * 0.94
                Case 4 To 5
                    createTFL = (SeasonLength.SelectedItem) * 0.82
                Case 6 To 8
                    createTFL = (SeasonLength.SelectedItem) * 0.75
                Case 9 To 14
                    createTFL = (SeasonLength.SelectedItem) * 0.63
                Case 15 To 24
                    createTFL = (SeasonLength.SelectedItem) * 0.5
                Case 25 To 40
                    createTFL = (SeasonLength.SelectedItem) * 0.42
                Case 41 To 61
                    createTFL = (SeasonLength.SelectedItem) * 0.32
                Case 62 To 74
                    createTFL = (SeasonLength.SelectedItem) * 0.25
                Case 75 To 85
                    createTFL = (SeasonLength.SelectedItem) * 0.13
                Case Else
                    createTFL = 0
            End Select
            ' Rolls of 1 to 4 give one sack per game, and 81 to 100 give none.
            Select Case Dice.Next(1, 101)
                Case 1 To 4
                    createSACK = (SeasonLength.SelectedItem) * 1
                Case 5
                    createSACK = (SeasonLength.SelectedItem) * 0.94
                Case 6
                    createSACK = (SeasonLength.SelectedItem) * 0.88
                Case 7
                    createSACK = (SeasonLength.SelectedItem) * 0.82
                Case 8
                    createSACK = (SeasonLength.SelectedItem) * 0.75
                Case 9
                    createSACK = (SeasonLength.SelectedItem) * 0.69
                Case 10
                    createSACK = (SeasonLength.SelectedItem) * 0.63
                Case 11
                    createSACK = (SeasonLength.SelectedItem) * 0.57
                Case 12 To 13
                    createSACK = (SeasonLength.SelectedItem) * 0.5
                Case 14 To 17
                    createSACK = (SeasonLength.SelectedItem) * 0.44
                Case 18 To 19
                    createSACK = (SeasonLength.SelectedItem) * 0.38
                Case 20 To 22
                    createSACK = (SeasonLength.SelectedItem) * 0.32
                Case 23 To 24
                    createSACK = (SeasonLength.SelectedItem) * 0.25
                Case 25 To 38
                    createSACK = (SeasonLength.SelectedItem) * 0.19
                Case 39 To 55
                    createSACK = (SeasonLength.SelectedItem) * 0.13
                Case 56 To 80
                    createSACK = (SeasonLength.SelectedItem) * 0.07
                Case Else
                    createSACK = 0
            End Select
            ' Rolls of 41 to 100 give no interceptions, so most rolls produce zero here.
            Select Case Dice.Next(1, 101)
                Case 1
                    createINTER = (SeasonLength.SelectedItem) * 0.38
                Case 2
                    createINTER = (SeasonLength.SelectedItem) * 0.32
                Case 3
                    createINTER = (SeasonLength.SelectedItem) * 0.25
                Case 4 To 7
                    createINTER = (SeasonLength.SelectedItem) * 0.19
                Case 8 To 18
                    createINTER = (SeasonLength.SelectedItem) * 0.13
                Case 19 To 40
                    createINTER = (SeasonLength.SelectedItem) * 0.07
                Case Else
                    createINTER = 0
            End Select
        End If
        ' Dice.Next(1, 11) gives 1 to 10, so a 9 or 10 (20 percent) opens the wider experience
        ' range of 0 to 10; otherwise experience is 0 to 4, because both upper bounds are
        ' exclusive.
        Select Case Dice.Next(1, 11)
            Case Is > 8
                createEXP = Dice.Next(0, 11)
            Case Else
                createEXP = Dice.Next(0, 5)
        End Select
    End Sub

End Class
