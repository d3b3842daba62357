' Rolls random season stats for one quarterback, running back or receiver into the form-level
' create* fields, picking values with Dice and scaling count stats by the number selected in
' SeasonLength, so that list needs a selection before any generator runs. Rerolls pull most
' ratings into a narrow band, and floors clamp the minimums to 70 or 0. The receiver and back
' generators read createKR but never set it, so its earlier value changes their punt-return odds.
' Two click handlers pass the form to RandomNames and CheckAllOffense.
Partial Public Class TeamEditor
    Inherits System.Windows.Forms.Form

    Private Sub ONames_Click(sender As Object, e As EventArgs) Handles ONames.Click
        RandomNames(Me)
    End Sub

    Private Sub Label109_Click(sender As Object, e As EventArgs) Handles Label109.Click
        CheckAllOffense(Me)
    End Sub

    Sub QBstatcreate()
        ' A roll outside 77 to 88 is rerolled up to twice, which pulls most results into that
        ' band, and anything under 74 is then floored to 70. For example, a first roll of 95
        ' followed by 80 keeps 80.
        createCOM = Dice.Next(70, 101)
        If createCOM > 88 Or createCOM < 77 Then createCOM = Dice.Next(70, 101).ToString
        If createCOM > 88 Or createCOM < 77 Then createCOM = Dice.Next(70, 101).ToString
        If createCOM < 74 Then createCOM = "70"
        ' A roll of 1 or 2 gives 0, 9 or 10 gives 2, and anything between gives 1.
        Dim TEMP As Integer = Dice.Next(1, 11)
        If TEMP <= 2 Then createATT = 0
        If TEMP >= 9 Then createATT = 2
        If TEMP >= 3 And TEMP <= 8 Then createATT = 1
        TEMP = Dice.Next(1, 10)
        ' Only this one face marks CheckBox4 and uses the heavier per-game carry multiplier of 5
        ' or more instead of 1 to 4.
        If TEMP = 4 Then
            CheckBox4.Checked = True : createCAR = SeasonLength.SelectedItem * Dice.Next(5, 12)
            TEMP = Dice.Next(1, 11)
        Else
            CheckBox4.Checked = False : createCAR = SeasonLength.SelectedItem * (Dice.Next(1, 5))
        End If
        ' The wider experience range is used only when this roll is above 8.
        TEMP = Dice.Next(1, 11)
        If TEMP > 8 Then createEXP = Dice.Next(0, 11)
        If TEMP <= 8 Then createEXP = Dice.Next(0, 5)

        ' Up to four rerolls while the value is above 75 push it down, and anything under 70 then
        ' becomes 70, so most results land between 70 and 75.
        createTD = Dice.Next(50, 101)
        If createTD > 75 Then createTD = Dice.Next(50, 101).ToString
        If createTD > 75 Then createTD = Dice.Next(50, 101).ToString
        If createTD > 75 Then createTD = Dice.Next(50, 101).ToString
        If createTD > 75 Then createTD = Dice.Next(50, 101).ToString
        If createTD < 70 Then createTD = "70"

    End Sub

    Sub RBstatcreate()
        Dim temp As Integer = 0
        ' This follows the same reroll-and-floor pattern as the quarterback completion rating,
        ' with the ceiling at 85 and the floor at 70.
        temp = Dice.Next(65, 101)
        If temp > 85 Then temp = Dice.Next(65, 101)
        If temp > 85 Then temp = Dice.Next(65, 101)
        If temp > 85 Then temp = Dice.Next(65, 101)
        If temp < 70 Then temp = 70
        createCOM = temp
        ' The per-game roll is multiplied by the season length, so a roll of 10 in a 12-game
        ' season gives 120.
        createATT = Dice.Next(3, 21) * SeasonLength.SelectedItem
        ' Negative rolls are clamped to zero below, so some players get no touchdowns, and seasons
        ' longer than 8 raise the ceiling.
        If SeasonLength.SelectedItem > 8 Then createTD = Dice.Next(-8, 8)
        If SeasonLength.SelectedItem <= 8 Then createTD = Dice.Next(-8, 4)
        If createTD < 0 Then createTD = 0
        createSTYLE = Dice.Next(0, 4)

        temp = Dice.Next(1, 11)
        If temp > 8 Then createEXP = Dice.Next(0, 11)
        If temp <= 8 Then createEXP = Dice.Next(0, 5)

        temp = Dice.Next(1, 21)
        ' Style 2 always keeps a kick-return rating of 70; for other styles, a single face of the
        ' 1 to 20 roll opens the tiered table.
        If temp = 5 And createSTYLE <> 2 Then
            temp = Dice.Next(55, 99)
            Select Case temp
                Case 55 To 65 : createKRYDS = 70
                Case 66 To 80 : createKRYDS = 80
                Case 81 To 90 : createKRYDS = 85
                Case 91 To 96 : createKRYDS = 90
                Case Else : createKRYDS = 100
            End Select
        Else
            createKRYDS = 70
        End If

        temp = Dice.Next(1, 21)
        ' A nonzero createKR narrows the roll, which makes the punt-return branch far likelier.
        If createKR <> 0 Then temp = Dice.Next(2, 6)
        If temp = 5 And createSTYLE <> 2 Then
            temp = Dice.Next(55, 99)
            Select Case temp
                Case 55 To 65 : createPRYDS = 70
                Case 66 To 80 : createPRYDS = 80
                Case 81 To 90 : createPRYDS = 85
                Case 91 To 96 : createPRYDS = 90
                Case Else : createPRYDS = 100
            End Select
        Else
            createPRYDS = 70
        End If

        ' A roll of 3 leaves the back with no receptions and the base rating.
        temp = Dice.Next(1, 10)
        If temp <> 3 Then
            createREC = Dice.Next(1, 6) * SeasonLength.SelectedItem
            ' Style 2 skips the low end of the roll, so it can only reach 75 or 70, never 80 or
            ' 85.
            If createSTYLE = 2 Then
                temp = Dice.Next(50, 101)
            Else
                temp = Dice.Next(1, 101)
            End If
            Select Case temp
                Case 1 To 10 : createRECYDS = 85
                Case 11 To 42 : createRECYDS = 80
                Case 43 To 89 : createRECYDS = 75
                Case Else : createRECYDS = 70
            End Select
        Else
            createREC = 0
            createRECYDS = 70
        End If

    End Sub

    Sub WRstatcreate()
        Dim temp As Integer = 0
        temp = Dice.Next(1, 21)
        ' Only one face in twenty gives the receiver passing attempts, and the rerolls above 10
        ' keep the completion bonus small.
        If temp = 7 Then
            temp = Dice.Next(1, 21)
            If temp > 10 Then temp = Dice.Next(1, 21)
            If temp > 10 Then temp = Dice.Next(1, 21)
            If temp > 10 Then temp = Dice.Next(1, 21)
            If SeasonLength.SelectedItem > 8 Then createATT = Dice.Next(1, 4) * SeasonLength.SelectedItem
            If SeasonLength.SelectedItem <= 8 Then createATT = Dice.Next(1, 3) * SeasonLength.SelectedItem
            createCOM = CInt(Math.Round(createATT * (temp / 10), 0))
            createCOM = 65 + temp
            If createCOM < 70 Then createCOM = 70
        Else
            createATT = 0
        End If
        If SeasonLength.SelectedItem > 8 Then createTD = Dice.Next(-8, 8)
        If SeasonLength.SelectedItem <= 8 Then createTD = Dice.Next(-8, 4)
        If createTD < 0 Then createTD = 0
        createSTYLE = Dice.Next(0, 4)

        temp = Dice.Next(1, 11)
        If temp > 8 Then createEXP = Dice.Next(0, 11)
        If temp <= 8 Then createEXP = Dice.Next(0, 5)


        temp = Dice.Next(1, 11)
        ' These are the same tiered return tables as the back uses, but on a 1 to 10 roll, so the
        ' chance is higher.
        If temp = 5 And createSTYLE <> 2 Then
            temp = Dice.Next(55, 99)
            Select Case temp
                Case 55 To 65 : createKRYDS = 70
                Case 66 To 80 : createKRYDS = 80
                Case 81 To 90 : createKRYDS = 85
                Case 91 To 96 : createKRYDS = 90
                Case Else : createKRYDS = 100
            End Select
        Else
            createKRYDS = 70
        End If

        temp = Dice.Next(1, 11)
        If createKR <> 0 Then temp = Dice.Next(2, 6)
        If temp = 5 And createSTYLE <> 2 Then
            temp = Dice.Next(55, 99)
            Select Case temp
                Case 55 To 65 : createPRYDS = 70
                Case 66 To 80 : createPRYDS = 80
                Case 81 To 90 : createPRYDS = 85
                Case 91 To 96 : createPRYDS = 90
                Case Else : createPRYDS = 100
            End Select
        Else
            createPRYDS = 70
        End If

        createREC = Dice.Next(1, 9) * SeasonLength.SelectedItem
        ' Two rerolls while the roll is above 3 favour the low tiers; for example, 6 then 2 gives
        ' 75.
        temp = Dice.Next(1, 8)

        If temp > 3 Then temp = Dice.Next(1, 8)
        If temp > 3 Then temp = Dice.Next(1, 8)

        Select Case temp
            Case 1 : createRECYDS = 70
            Case 2 : createRECYDS = 75
            Case 3 : createRECYDS = 80
            Case 4 : createRECYDS = 85
            Case 5 : createRECYDS = 90
            Case 6 : createRECYDS = 95
            Case Else : createRECYDS = 100
        End Select
    End Sub

End Class
