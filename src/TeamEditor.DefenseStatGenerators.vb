' Randomly fills the form's create* fields with starting statistics, through five independent
' routines that each cover a different subset of those fields. All of them draw from the shared
' Dice generator, and several scale tackle totals by the current SeasonLength selection. Most
' draws follow one pattern: a roll over 1–100 is matched against Select Case bands, so a band's
' width is its percent chance of giving that value. Nothing is returned, so callers must read the
' fields after the call. A later call overwrites whatever it sets, while fields a routine does not
' assign keep their earlier values, so the order of calls decides what remains.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

#Region "Create Player database methods"

    ''' <summary>
    ''' Sets createTACKLE, createTFL, createSACK, createINTER, createKRYDS, createPRYDS and
    ''' createEXP, each from its own independent draw.
    ''' </summary>
    Public Sub DBstatcreate()
        Dim xx As Integer

        ' Picks a tackle multiplier of 1 to 10 per unit of SeasonLength, weighted toward the
        ' middle; a roll of 50 falls in 41–65, so with SeasonLength 10 the base is 40.
        Select Case Dice.Next(1, 101)
            Case 1 To 2
                createTACKLE = 1 * SeasonLength.SelectedItem
            Case 3 To 23
                createTACKLE = 2 * SeasonLength.SelectedItem
            Case 24 To 40
                createTACKLE = 3 * SeasonLength.SelectedItem
            Case 41 To 65
                createTACKLE = 4 * SeasonLength.SelectedItem
            Case 66 To 82
                createTACKLE = 5 * SeasonLength.SelectedItem
            Case 83 To 89
                createTACKLE = 6 * SeasonLength.SelectedItem
            Case 90 To 93
                createTACKLE = 7 * SeasonLength.SelectedItem
            Case 94 To 96
                createTACKLE = 8 * SeasonLength.SelectedItem
            Case 97 To 99
                createTACKLE = 9 * SeasonLength.SelectedItem
            Case Else
                createTACKLE = 10 * SeasonLength.SelectedItem
        End Select
        ' Adds noise of twice one draw minus another, both taken from Dice.Next(1, SeasonLength),
        ' so the shift leans upward; continuing the example, this moves the base of 40 by the two
        ' draws before the floor below.
        createTACKLE = createTACKLE + (2 * Dice.Next(1, SeasonLength.SelectedItem)) - (Dice.Next(1, SeasonLength.SelectedItem))
        ' Guarantees at least one tackle whatever the adjustment produced.
        If createTACKLE < 1 Then createTACKLE = 1

        ' Lower rolls give higher values and 70 is the table's lowest, taken by rolls 69–100, that
        ' is 32 in 100.
        Select Case Dice.Next(1, 101)
            Case 1 To 2
                createTFL = 100
            Case 3 To 4
                createTFL = 95
            Case 5 To 6
                createTFL = 90
            Case 7 To 10
                createTFL = 86
            Case 11 To 17
                createTFL = 82
            Case 18 To 40
                createTFL = 78
            Case 41 To 68
                createTFL = 74
            Case Else
                createTFL = 70
        End Select

        ' Values above 70 come only from rolls 1–38, so 62 in 100 rolls give 70.
        Select Case Dice.Next(1, 101)
            Case 1
                createSACK = 100
            Case 2
                createSACK = 95
            Case 3
                createSACK = 90
            Case 4 To 5
                createSACK = 84
            Case 6 To 9
                createSACK = 82
            Case 10 To 16
                createSACK = 80
            Case 17 To 27
                createSACK = 78
            Case 28 To 38
                createSACK = 74
            Case Else
                createSACK = 70
        End Select

        ' Rolls 75–100 give 70, and only rolls 1–2 reach 100.
        Select Case Dice.Next(1, 101)
            Case 1 To 2
                createINTER = 100
            Case 3 To 4
                createINTER = 97
            Case 5 To 6
                createINTER = 94
            Case 7 To 9
                createINTER = 91
            Case 10 To 11
                createINTER = 88
            Case 12 To 14
                createINTER = 85
            Case 15 To 20
                createINTER = 82
            Case 21 To 32
                createINTER = 79
            Case 33 To 46
                createINTER = 76
            Case 47 To 74
                createINTER = 73
            Case Else
                createINTER = 70
        End Select

        ' Only xx = 2, one of the three outcomes, consults the table; otherwise the value is fixed
        ' at 70, so 100 comes out about 6 times in 300.
        xx = Dice.Next(1, 4)
        If xx = 2 Then
            Select Case Dice.Next(1, 101)
                Case 1 To 6
                    createKRYDS = 100
                Case 7 To 17
                    createKRYDS = 90
                Case 18 To 35
                    createKRYDS = 85
                Case 36 To 66
                    createKRYDS = 80
                Case Else
                    createKRYDS = 70
            End Select
        Else
            createKRYDS = 70
        End If


        ' Same one-in-three gate as above, with a steeper table where 100 needs a roll of 1–3.
        xx = Dice.Next(1, 4)
        If xx = 2 Then
            Select Case Dice.Next(1, 101)
                Case 1 To 3
                    createPRYDS = 100
                Case 4 To 6
                    createPRYDS = 90
                Case 7 To 35
                    createPRYDS = 85
                Case 36 To 66
                    createPRYDS = 80
                Case Else
                    createPRYDS = 70
            End Select
        Else
            createPRYDS = 70
        End If

        ' Rolls of 9 or 10 on the 1–10 draw, 20 in 100, give the wide createEXP range; all others
        ' give the narrow one. Every routine in this file ends with this same rule.
        xx = Dice.Next(1, 11)
        If xx > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)

    End Sub

    ''' <summary>
    ''' Sets createTACKLE, createTFL, createSACK, createINTER and createEXP; createKRYDS and
    ''' createPRYDS are not assigned here.
    ''' </summary>
    Public Sub LBstatcreate()
        Dim xx As Integer

        ' The bands run in the opposite direction to DBstatcreate: low rolls give the high
        ' multipliers, from 10 down to 2 per unit of SeasonLength.
        Select Case Dice.Next(1, 101)
            Case 1 To 2
                createTACKLE = 10 * SeasonLength.SelectedItem
            Case 3 To 4
                createTACKLE = 9 * SeasonLength.SelectedItem
            Case 5 To 11
                createTACKLE = 8 * SeasonLength.SelectedItem
            Case 12 To 31
                createTACKLE = 7 * SeasonLength.SelectedItem
            Case 32 To 48
                createTACKLE = 6 * SeasonLength.SelectedItem
            Case 49 To 61
                createTACKLE = 5 * SeasonLength.SelectedItem
            Case 62 To 73
                createTACKLE = 4 * SeasonLength.SelectedItem
            Case 72 To 82
                createTACKLE = 3 * SeasonLength.SelectedItem
            Case Else
                createTACKLE = 2 * SeasonLength.SelectedItem
        End Select
        ' The positive term is three times one draw rather than two, so the upward shift is larger
        ' than in the other tackle formulas.
        createTACKLE = createTACKLE + (3 * Dice.Next(1, SeasonLength.SelectedItem)) - (Dice.Next(1, SeasonLength.SelectedItem))
        ' Keeps createTACKLE at least 1 after the adjustment.
        If createTACKLE < 1 Then createTACKLE = 1

        ' Several adjacent bands share a value; merged, the table gives 100 on 1–2, 95 on 3–6, 90
        ' on 7–11, 86 on 12–20, 82 on 21–35, 78 on 36–53, 74 on 54–72 and 70 on 73–100.
        Select Case Dice.Next(1, 101)
            Case 1
                createTFL = 100
            Case 2
                createTFL = 100
            Case 3 To 5
                createTFL = 95
            Case 6
                createTFL = 95
            Case 7 To 8
                createTFL = 90
            Case 9 To 11
                createTFL = 90
            Case 12 To 16
                createTFL = 86
            Case 17 To 20
                createTFL = 86
            Case 21 To 28
                createTFL = 82
            Case 29 To 35
                createTFL = 82
            Case 36 To 45
                createTFL = 78
            Case 46 To 53
                createTFL = 78
            Case 54 To 62
                createTFL = 74
            Case 63 To 72
                createTFL = 74
            Case 73 To 82
                createTFL = 70
            Case 83 To 92
                createTFL = 70
            Case 93 To 96
                createTFL = 70
            Case Else
                createTFL = 70
        End Select

        ' Merged bands: 100 on 1–2, 95 on 3–4, 90 on 5–11, 84 on 12–16, 82 on 17–21, 80 on 22–24,
        ' 78 on 25–33, 74 on 34–63 and 70 on 64–100.
        Select Case Dice.Next(1, 101)
            Case 1
                createSACK = 100
            Case 2
                createSACK = 100
            Case 3
                createSACK = 95
            Case 4
                createSACK = 95
            Case 5
                createSACK = 90
            Case 6
                createSACK = 90
            Case 7 To 11
                createSACK = 90
            Case 12 To 13
                createSACK = 84
            Case 14 To 16
                createSACK = 84
            Case 17 To 18
                createSACK = 82
            Case 19
                createSACK = 82
            Case 20 To 21
                createSACK = 82
            Case 22
                createSACK = 80
            Case 23 To 24
                createSACK = 80
            Case 25 To 29
                createSACK = 78
            Case 30 To 33
                createSACK = 78
            Case 34 To 63
                createSACK = 74
            Case 64 To 80
                createSACK = 70
            Case Else
                createSACK = 70
        End Select

        ' Rolls 60–100 give 70, and 6–21 alone give 94, making 94 the second most common value
        ' here.
        Select Case Dice.Next(1, 101)
            Case 1 To 5
                createINTER = 100
            Case 6 To 21
                createINTER = 94
            Case 22 To 26
                createINTER = 88
            Case 27 To 31
                createINTER = 82
            Case 32 To 39
                createINTER = 76
            Case 40 To 59
                createINTER = 73
            Case Else

                createINTER = 70
        End Select

        ' Same createEXP rule as in every routine of this file.
        xx = Dice.Next(1, 11)
        If xx > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)

    End Sub

    ''' <summary>
    ''' Sets createTACKLE, createTFL, createSACK, createINTER and createEXP, with a smaller tackle
    ''' multiplier than DBstatcreate or LBstatcreate.
    ''' </summary>
    Public Sub DLstatcreate()
        Dim xx As Integer

        ' Multipliers run only from 6 down to 2, and rolls 57–100, that is 44 in 100, give the
        ' minimum of 2.
        Select Case Dice.Next(1, 101)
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
        ' Same two-draw adjustment as DBstatcreate, followed by the floor of 1.
        createTACKLE = createTACKLE + (2 * Dice.Next(1, SeasonLength.SelectedItem)) - (Dice.Next(1, SeasonLength.SelectedItem))
        If createTACKLE < 1 Then createTACKLE = 1

        ' Merged bands: 100 on 1–3, 95 on 4–7, 90 on 8–14, 86 on 15–22, 82 on 23–35, 78 on 36–58,
        ' 74 on 59–78 and 70 on 79–100.
        Select Case Dice.Next(1, 101)
            Case 1 To 3
                createTFL = 100
            Case 4 To 6
                createTFL = 95
            Case 7
                createTFL = 95
            Case 8 To 13
                createTFL = 90
            Case 14
                createTFL = 90
            Case 15
                createTFL = 86
            Case 16 To 22
                createTFL = 86
            Case 23 To 28
                createTFL = 82
            Case 29 To 35
                createTFL = 82
            Case 36 To 47
                createTFL = 78
            Case 48 To 58
                createTFL = 78
            Case 59 To 66
                createTFL = 74
            Case 67 To 78
                createTFL = 74
            Case 79 To 90
                createTFL = 70
            Case 91 To 93
                createTFL = 70
            Case Else
                createTFL = 70
        End Select

        ' This table gives high values more often than the other two sack tables: rolls 1–29 reach
        ' 84 or more.
        Select Case Dice.Next(1, 101)
            Case 1 To 5
                createSACK = 100
            Case 6 To 10
                createSACK = 95
            Case 11 To 18
                createSACK = 90
            Case 19 To 29
                createSACK = 84
            Case 30 To 33
                createSACK = 82
            Case 34 To 50
                createSACK = 80
            Case 51 To 70
                createSACK = 78
            Case 71 To 85
                createSACK = 74
            Case Else
                createSACK = 70
        End Select

        ' Fixed at 70 with no draw, the lowest value used in the other createINTER tables.
        createINTER = 70

        xx = Dice.Next(1, 11)
        If xx > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)

    End Sub

    ''' <summary>
    ''' Sets only createKRYDS and/or createPRYDS plus createEXP, chosen by a three-way split.
    ''' </summary>
    Public Sub KRstatcreate()
        Dim xx As Integer

        ' xx = 2 draws only createKRYDS, xx = 1 only createPRYDS and xx = 3 both; unlike
        ' DBstatcreate, no branch assigns 70 to the field it skips.
        xx = Dice.Next(1, 4)
        If xx = 2 Then

            ' Same table as the createKRYDS draw in DBstatcreate.
            Select Case Dice.Next(1, 101)
                Case 1 To 6
                    createKRYDS = 100
                Case 7 To 17
                    createKRYDS = 90
                Case 18 To 35
                    createKRYDS = 85
                Case 36 To 66
                    createKRYDS = 80
                Case Else
                    createKRYDS = 70
            End Select

        ElseIf xx = 1 Then
            ' Only createPRYDS is assigned in this branch; createKRYDS is left as it was.
            Select Case Dice.Next(1, 101)
                Case 1 To 3
                    createPRYDS = 100
                Case 4 To 6
                    createPRYDS = 90
                Case 7 To 35
                    createPRYDS = 85
                Case 36 To 66
                    createPRYDS = 80
                Case Else
                    createPRYDS = 70
            End Select
        Else

            ' Third outcome: both tables are drawn, each with its own roll, so the two values are
            ' independent.
            Select Case Dice.Next(1, 101)
                Case 1 To 6
                    createKRYDS = 100
                Case 7 To 17
                    createKRYDS = 90
                Case 18 To 35
                    createKRYDS = 85
                Case 36 To 66
                    createKRYDS = 80
                Case Else
                    createKRYDS = 70
            End Select


            Select Case Dice.Next(1, 101)
                Case 1 To 3
                    createPRYDS = 100
                Case 4 To 6
                    createPRYDS = 90
                Case 7 To 35
                    createPRYDS = 85
                Case 36 To 66
                    createPRYDS = 80
                Case Else
                    createPRYDS = 70
            End Select
        End If

        ' Same createEXP rule as the other routines.
        xx = Dice.Next(1, 11)
        If xx > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)

    End Sub

    ''' <summary>
    ''' Sets createTD, createATT, createREC, createCOM, createCAR, createTKL and createEXP, with a
    ''' first draw choosing one of three variants.
    ''' </summary>
    Public Sub Kstatcreate()
        Dim xx As Integer

        xx = Dice.Next(1, 4)
        If xx = 1 Then
            ' First variant: createTD, createATT, createREC and createCOM are fixed constants and
            ' only createCAR is drawn.
            createTD = 0
            createATT = 97
            createREC = 87
            createCOM = 57
            Select Case Dice.Next(1, 101)
                Case 1 To 4
                    createCAR = 100
                Case 5 To 37
                    createCAR = 90
                Case 38 To 66
                    createCAR = 85
                Case 67 To 90
                    createCAR = 80
                Case Else
                    createCAR = 70
            End Select
        ElseIf xx = 2 Then
            ' Second variant: createCAR is fixed at 70 and the other four are drawn.
            createCAR = 70
            Select Case Dice.Next(1, 101)
                Case 1 To 3
                    ' Each band here draws again inside its own range, so the first roll chooses a
                    ' range rather than a final value.
                    createATT = Dice.Next(65, 89)
                Case 4 To 13
                    createATT = Dice.Next(75, 99)
                Case 14 To 49
                    createATT = Dice.Next(85, 99)
                Case 50 To 82
                    createATT = Dice.Next(96, 99)
                Case Else
                    createATT = 98
            End Select

            Select Case Dice.Next(1, 101)
                Case 1 To 3
                    ' Most rolls (28–82) give a narrow range, while rolls 1–9 allow values far
                    ' lower than the other bands.
                    createREC = Dice.Next(0, 88)
                Case 4
                    createREC = Dice.Next(0, 50)
                Case 5 To 9
                    createREC = Dice.Next(10, 88)
                Case 10 To 27
                    createREC = Dice.Next(77, 98)
                Case 28 To 82
                    createREC = Dice.Next(82, 93)
                Case 83 To 94
                    createREC = Dice.Next(67, 88)
                Case Else
                    createREC = Dice.Next(40, 91)
            End Select

            ' Rolls 86–100, that is 15 in 100, set createCOM to exactly 0, which the next step
            ' tests for.
            Select Case Dice.Next(1, 101)
                Case 1 To 81
                    createCOM = Dice.Next(28, 65)
                Case 82
                    createCOM = Dice.Next(28, 58)
                Case 83 To 85
                    createCOM = Dice.Next(47, 65)
                Case Else
                    createCOM = 0
            End Select

            ' createTD depends on createCOM: a zero gives a value from the 39–49 range, and any
            ' other value gives one from 51 upward.
            If createCOM = 0 Then
                createTD = Dice.Next(39, 50)
            Else
                createTD = Dice.Next(51, 70)
                ' Up to three re-draws when the value is above 64 pull the result toward 51–64; a
                ' high value survives only if all four draws land above 64.
                If createTD > 64 Then createTD = Dice.Next(51, 70)
                If createTD > 64 Then createTD = Dice.Next(51, 70)
                If createTD > 64 Then createTD = Dice.Next(51, 70)
            End If
        Else
            '3
            Select Case Dice.Next(1, 101)
                ' Third variant: repeats the second variant's createATT, createREC, createCOM and
                ' createTD tables, then draws createCAR from the first variant's table, so any
                ' change to one copy must be mirrored in the others.
                Case 1 To 3
                    createATT = Dice.Next(65, 89)
                Case 4 To 13
                    createATT = Dice.Next(75, 99)
                Case 14 To 49
                    createATT = Dice.Next(85, 99)
                Case 50 To 82
                    createATT = Dice.Next(96, 99)
                Case Else
                    createATT = 98
            End Select

            Select Case Dice.Next(1, 101)
                Case 1 To 3
                    createREC = Dice.Next(0, 88)
                Case 4
                    createREC = Dice.Next(0, 50)
                Case 5 To 9
                    createREC = Dice.Next(10, 88)
                Case 10 To 27
                    createREC = Dice.Next(77, 98)
                Case 28 To 82
                    createREC = Dice.Next(82, 93)
                Case 83 To 94
                    createREC = Dice.Next(67, 88)
                Case Else
                    createREC = Dice.Next(40, 91)
            End Select

            Select Case Dice.Next(1, 101)
                Case 1 To 81
                    createCOM = Dice.Next(28, 65)
                Case 82
                    createCOM = Dice.Next(28, 58)
                Case 83 To 85
                    createCOM = Dice.Next(47, 65)
                Case Else
                    createCOM = 0
            End Select

            If createCOM = 0 Then
                createTD = Dice.Next(39, 50)
            Else
                ' Same re-draw rule as in the second variant.
                createTD = Dice.Next(51, 70)
                If createTD > 64 Then createTD = Dice.Next(51, 70)
                If createTD > 64 Then createTD = Dice.Next(51, 70)
                If createTD > 64 Then createTD = Dice.Next(51, 70)
            End If

            ' Identical to the first variant's createCAR table, so this variant varies all five
            ' values.
            Select Case Dice.Next(1, 101)
                Case 1 To 4
                    createCAR = 100
                Case 5 To 37
                    createCAR = 90
                Case 38 To 66
                    createCAR = 85
                Case 67 To 90
                    createCAR = 80
                Case Else
                    createCAR = 70
            End Select
        End If

        ' Drawn after whichever variant ran, so every call sets createTKL; rolls 55–92 give the
        ' most common range of 50 upward.
        Select Case Dice.Next(1, 101)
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

        ' Same createEXP rule as the other routines.
        xx = Dice.Next(1, 11)
        If xx > 8 Then createEXP = Dice.Next(0, 11) Else createEXP = Dice.Next(0, 5)

    End Sub

#End Region

End Class
