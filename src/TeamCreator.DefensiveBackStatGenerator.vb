' Generates random names for the defensive roster slots on the TeamCreator form and builds a
' random season stat line for a defensive back. Dnames_Click fills only the name boxes whose
' matching checkbox is ticked. It draws from the shared firstname and lastname arrays using the
' shared Dice random generator. Dnamesandstats_Click runs name generation first and the stat
' handler second. DBstatcreate returns nothing; it writes its results into shared create* fields,
' which the caller reads after the call. Every stat it makes scales with the number currently
' selected in SeasonLength.
Option Explicit On
Imports System
Imports System.Windows.Forms
Partial Public Class TeamCreator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These name boxes are written by Dnames_Click. The checkbox with the same group and number
    ''' decides whether a box is overwritten on a given click.
    ''' </summary>
    Friend WithEvents LB3name As System.Windows.Forms.TextBox
    Friend WithEvents LB2name As System.Windows.Forms.TextBox
    Friend WithEvents LB1name As System.Windows.Forms.TextBox
    Friend WithEvents DB4name As System.Windows.Forms.TextBox
    Friend WithEvents DB3name As System.Windows.Forms.TextBox
    Friend WithEvents DB2name As System.Windows.Forms.TextBox
    Friend WithEvents DB1name As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each ticked slot gets a new name; unticked slots keep whatever text they already have. Every
    ''' slot makes its own fresh rolls, so the same name can come up in two slots.
    ''' </summary>
    Private Sub Dnames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dnames.Click
        If DBcheck1.Checked = True Then
            ' Random.Next excludes its upper bound, so the index runs from 0 to firstnameCount-1
            ' (and 0 to LN-1 for last names). firstnameCount and LN must not be larger than the
            ' filled part of their arrays.
            DB1name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            ' Next(1, 51) returns 1 to 50, so the " Jr" suffix is added with a 1-in-50 chance. It
            ' is appended after the full name has been built.
            If Dice.Next(1, 51) = 25 Then
                DB1name.Text = DB1name.Text & " Jr"
            End If
        End If
        If DBcheck2.Checked = True Then
            DB2name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB2name.Text = DB2name.Text & " Jr"
            End If
        End If

        If DBcheck3.Checked = True Then
            DB3name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB3name.Text = DB3name.Text & " Jr"
            End If
        End If
        If DBcheck4.Checked = True Then
            DB4name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB4name.Text = DB4name.Text & " Jr"
            End If
        End If
        If DBcheck5.Checked = True Then
            DB5name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB5name.Text = DB5name.Text & " Jr"
            End If
        End If
        If DBcheck6.Checked = True Then
            DB6name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DB6name.Text = DB6name.Text & " Jr"
            End If
        End If
        ' The linebacker slots use the same name recipe and the same 1-in-50 suffix roll as the
        ' defensive back slots above.
        If LBcheck1.Checked = True Then
            LB1name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB1name.Text = LB1name.Text & " Jr"
            End If
        End If
        If LBcheck2.Checked = True Then
            LB2name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB2name.Text = LB2name.Text & " Jr"
            End If
        End If
        If LBcheck3.Checked = True Then
            LB3name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB3name.Text = LB3name.Text & " Jr"
            End If
        End If
        If LBcheck4.Checked = True Then
            LB4name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB4name.Text = LB4name.Text & " Jr"
            End If
        End If
        If LBcheck5.Checked = True Then
            LB5name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB5name.Text = LB5name.Text & " Jr"
            End If
        End If
        If LBcheck6.Checked = True Then
            LB6name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                LB6name.Text = LB6name.Text & " Jr"
            End If
        End If
        ' The defensive line slots follow the same pattern as the groups above.
        If DLcheck1.Checked = True Then
            DL1name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL1name.Text = DL1name.Text & " Jr"
            End If
        End If
        If DLcheck2.Checked = True Then
            DL2name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL2name.Text = DL2name.Text & " Jr"
            End If
        End If
        If DLcheck3.Checked = True Then
            DL3name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL3name.Text = DL3name.Text & " Jr"
            End If
        End If
        If DLcheck4.Checked = True Then
            DL4name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL4name.Text = DL4name.Text & " Jr"
            End If
        End If
        If DLcheck5.Checked = True Then
            DL5name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL5name.Text = DL5name.Text & " Jr"
            End If
        End If
        If DLcheck6.Checked = True Then
            DL6name.Text = firstname(Dice.Next(0, firstnameCount)) & " " & lastname(Dice.Next(0, LN))
            If Dice.Next(1, 51) = 25 Then
                DL6name.Text = DL6name.Text & " Jr"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The order matters: the names are written before the stat handler runs. The sender and event
    ''' arguments are passed as Nothing because neither handler is being called from a real control
    ''' event.
    ''' </summary>
    Private Sub Dnamesandstats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dnamesandstats.Click
        Call Dnames_Click(Nothing, Nothing)
        Call Dstats_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Rolls one defensive back season. The tackle total is rolled first, because the
    ''' tackles-for-loss, sack and interception figures in the short-season branch are fractions of
    ''' it. Return counts, return yards and the experience value are rolled next and stored in
    ''' separate fields.
    ''' </summary>
    Public Sub DBstatcreate()
        Dim numbercheck As Integer
        ' Next(1, 101) gives 1 to 100, so each Case band below covers as many percent as it spans.
        numbercheck = Dice.Next(1, 101)

        ' This is the per-game tackle table. Rolls of 1-2 give 1 (2%), 3-23 give 2 (21%), 24-40
        ' give 3 (17%), 41-65 give 4 (25%) and 66-82 give 5 (17%). Higher rolls give 6 to 10, and
        ' only a roll of 100 gives 10. The per-game value is then multiplied by the season length.
        Select Case numbercheck
            Case Is <= 2
                createTACKLE = 1 * SeasonLength.SelectedItem
            Case Is <= 23
                createTACKLE = 2 * SeasonLength.SelectedItem
            Case Is <= 40
                createTACKLE = 3 * SeasonLength.SelectedItem
            Case Is <= 65
                createTACKLE = 4 * SeasonLength.SelectedItem
            Case Is <= 82
                createTACKLE = 5 * SeasonLength.SelectedItem
            Case Is <= 89
                createTACKLE = 6 * SeasonLength.SelectedItem
            Case Is <= 93
                createTACKLE = 7 * SeasonLength.SelectedItem
            Case Is <= 96
                createTACKLE = 8 * SeasonLength.SelectedItem
            Case Is <= 99
                createTACKLE = 9 * SeasonLength.SelectedItem
            Case Else
                createTACKLE = 10 * SeasonLength.SelectedItem
        End Select
        ' Adds twice one roll and subtracts another. Each roll is Next(1, S), which gives 1 to
        ' S-1. For example, with S=10 and a base of 4, the total starts at 40; rolls of 3 and 7
        ' give 40+6-7=39. The total can move from -7 to +17 when S=10. Next throws an exception if
        ' S is below 1.
        createTACKLE = createTACKLE + (2 * Dice.Next(1, SeasonLength.SelectedItem)) - Dice.Next(1, SeasonLength.SelectedItem)

        ' The jitter can push a one-tackle-per-game player below 1, so the total is clamped to a
        ' floor of 1.
        If createTACKLE < 1 Then createTACKLE = 1

        ' Seasons shorter than 9 scale tackles for loss, sacks and interceptions from the tackle
        ' total. Seasons of 9 or more scale them directly from the season length, so those figures
        ' do not depend on the tackle roll.
        If SeasonLength.SelectedItem < 9 Then
            numbercheck = Dice.Next(1, 101)
            Select Case numbercheck
                Case 1 To 4
                    ' For example, 40 tackles with a roll of 3 gives 40*0.13=5.2. The result is
                    ' stored in whatever type createTFL has.
                    createTFL = createTACKLE * 0.13
                Case 5
                    createTFL = createTACKLE * 0.12
                Case 6
                    createTFL = createTACKLE * 0.11
                Case 7 To 8
                    createTFL = createTACKLE * 0.1
                Case 9 To 11
                    createTFL = createTACKLE * 0.09
                Case 12 To 16
                    createTFL = createTACKLE * 0.08
                Case 17 To 21
                    createTFL = createTACKLE * 0.07
                Case 22 To 26
                    createTFL = createTACKLE * 0.06
                Case 27 To 34
                    createTFL = createTACKLE * 0.05
                Case 35 To 45
                    createTFL = createTACKLE * 0.04
                Case 46 To 60
                    createTFL = createTACKLE * 0.03
                Case 61 To 75
                    createTFL = createTACKLE * 0.02
                Case 76 To 79
                    createTFL = createTACKLE * 0.01
                ' Rolls of 80 to 100 give no tackles for loss, a 21% chance.
                Case Else
                    createTFL = 0
            End Select

            numbercheck = Dice.Next(1, 101)

            Select Case numbercheck
                Case 1
                    createSACK = createTACKLE * 0.08
                Case 2
                    createSACK = createTACKLE * 0.07
                Case 3
                    createSACK = createTACKLE * 0.06
                Case 4 To 5
                    createSACK = createTACKLE * 0.05
                Case 6 To 9
                    createSACK = createTACKLE * 0.04
                Case 10 To 16
                    createSACK = createTACKLE * 0.03
                Case 17 To 27
                    createSACK = createTACKLE * 0.02
                Case 28 To 38
                    createSACK = createTACKLE * 0.01
                ' Rolls of 39 to 100 give no sacks, so about 62% of short-season backs record
                ' none.
                Case Else
                    createSACK = 0
            End Select

            numbercheck = Dice.Next(1, 101)

            Select Case numbercheck
                Case 1 To 2
                    createINTER = createTACKLE * 0.14
                Case 3 To 4
                    createINTER = createTACKLE * 0.13
                Case 5 To 6
                    createINTER = createTACKLE * 0.12
                Case 7 To 8
                    createINTER = createTACKLE * 0.11
                Case 9 To 10
                    createINTER = createTACKLE * 0.1
                Case 11 To 12
                    createINTER = createTACKLE * 0.09
                Case 13 To 14
                    createINTER = createTACKLE * 0.08
                Case 15 To 16
                    createINTER = createTACKLE * 0.07
                Case 17 To 19
                    createINTER = createTACKLE * 0.06
                Case 20 To 24
                    createINTER = createTACKLE * 0.05
                Case 25 To 32
                    createINTER = createTACKLE * 0.04
                Case 33 To 46
                    createINTER = createTACKLE * 0.03
                Case 47 To 74
                    createINTER = createTACKLE * 0.02
                ' Rolls of 75 to 100 give no interceptions, a 26% chance.
                Case Else
                    createINTER = 0
            End Select
        Else
            ' In the long-season branch, each band multiplies the season length by a rate. For
            ' example, a season of 12 with a roll of 10 gives 12*0.3=3.6 tackles for loss.
            numbercheck = Dice.Next(1, 101)
            Select Case numbercheck
                Case 1
                    createTFL = SeasonLength.SelectedItem * 0.7
                Case 2
                    createTFL = SeasonLength.SelectedItem * 0.6
                Case 3
                    createTFL = SeasonLength.SelectedItem * 0.5
                Case 4 To 7
                    createTFL = SeasonLength.SelectedItem * 0.4
                Case 8 To 22
                    createTFL = SeasonLength.SelectedItem * 0.3
                Case 23 To 32
                    createTFL = SeasonLength.SelectedItem * 0.2
                Case 33 To 37
                    createTFL = SeasonLength.SelectedItem * 0.17
                Case 38 To 44
                    createTFL = SeasonLength.SelectedItem * 0.13
                Case 45 To 57
                    createTFL = SeasonLength.SelectedItem * 0.11
                Case 58 To 62
                    createTFL = SeasonLength.SelectedItem * 0.07
                Case 63 To 66
                    createTFL = SeasonLength.SelectedItem * 0.06
                Case Else
                    ' Rolls of 67 to 100 give no tackles for loss, a 34% chance.
                    createTFL = 0
            End Select

            numbercheck = Dice.Next(1, 101)

            Select Case numbercheck
                Case 1
                    createSACK = SeasonLength.SelectedItem * 0.5
                Case 2 To 3
                    createSACK = SeasonLength.SelectedItem * 0.315
                Case 4 To 6
                    createSACK = SeasonLength.SelectedItem * 0.25
                Case 7 To 16
                    createSACK = SeasonLength.SelectedItem * 0.19
                Case 17 To 20
                    createSACK = SeasonLength.SelectedItem * 0.13
                Case 21 To 30
                    createSACK = SeasonLength.SelectedItem * 0.06
                Case Else
                    ' Rolls of 31 to 100 give no sacks, a 70% chance.
                    createSACK = 0
            End Select

            numbercheck = Dice.Next(1, 101)

            Select Case numbercheck
                Case 1 To 2
                    createINTER = SeasonLength.SelectedItem * 0.45
                Case 3 To 4
                    createINTER = SeasonLength.SelectedItem * 0.4
                Case 5 To 7
                    createINTER = SeasonLength.SelectedItem * 0.315
                Case 8 To 16
                    createINTER = SeasonLength.SelectedItem * 0.25
                Case 17 To 25
                    createINTER = SeasonLength.SelectedItem * 0.19
                Case 26 To 46
                    createINTER = SeasonLength.SelectedItem * 0.13
                Case 47 To 74
                    createINTER = SeasonLength.SelectedItem * 0.06
                Case Else
                    ' The zero band for interceptions is 75 to 100, the same as in the
                    ' short-season table, but here the rates scale with season length.
                    createINTER = 0
            End Select
        End If

        ' Next(1, 4) gives 1 to 3, so a back becomes a kick returner only when the roll is 2, a
        ' one-in-three chance.
        numbercheck = Dice.Next(1, 4)

        If numbercheck = 2 Then
            ' Next(1, 3) gives 1 or 2, so a kick returner averages one or two returns per game
            ' over the season.
            createKR = Dice.Next(1, 3) * SeasonLength.SelectedItem
            numbercheck = Dice.Next(1, 101)
            Select Case numbercheck
                Case 1 To 6
                    ' The yards-per-return bands are 30, 27, 24, 21 and 18. For example, 2 returns
                    ' per game over 10 games, with a roll of 20, gives 20 returns times 24 = 480
                    ' yards.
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
        Else
            createKR = 0
        End If

        numbercheck = Dice.Next(1, 4)

        If createKR <> 0 Then
            ' A back who already returns kicks rerolls from 2 to 3. This raises his chance of also
            ' returning punts from one in three to one in two.
            numbercheck = Dice.Next(2, 4)
        End If

        If numbercheck = 2 Then
            ' Punt returns use the same one-or-two-per-game count as kick returns. Their yardage
            ' bands run lower, at 15, 12, 9, 6 or 3 yards per return.
            createPR = Dice.Next(1, 3) * SeasonLength.SelectedItem
            numbercheck = Dice.Next(1, 101)
            Select Case numbercheck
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
        Else
            createPR = 0
        End If

        numbercheck = Dice.Next(1, 11)

        ' Next(1, 11) gives 1 to 10, so 20% of rolls (9 or 10) draw experience from 0 to 10. The
        ' other 80% draw from 0 to 4.
        If numbercheck > 8 Then
            createEXP = Dice.Next(0, 11)
        Else
            createEXP = Dice.Next(0, 5)
        End If

    End Sub

End Class
