Partial Class InGame
    Inherits Form

    ' Computer defense call for the visitors while the home side has the ball: the twin of
    ' Hdcoaching, with the sides swapped and the field read from the home side's end.
    Sub Vdcoaching()
        ' Marks the visitors' defense as computer-run and resets this call's outputs.
        ' defenseeffect starts at 1, which the label mapping at the end shows as Normal Defense.
        ' No timeout is requested and no play style is set. Each later step overwrites these
        ' values only when its own condition holds.
        vdefensecpucontrolled = 1
        defenseeffect = 1
        cpudtimeout = 0
        vcpuDplaystyle = "NULL"

        ' k is filled only near the end, with the last five characters of the play-by-play text.
        ' It is used to spot a play that ended in "knee." before deciding on a timeout.
        Dim k As String
        ' The first stage picks a play style from the quarter. "D" and "C" feed the style-based
        ' choice below, and "NULL" falls through to the down-by-down logic. Quarters 1 and 3 react
        ' only to a goal-line stand, quarter 2 to the last 45 seconds, and quarter 4 to the score
        ' and the clock.
        Select Case qtr
            Case 1
                ' Example: with yardline 99, 100 - 99 = 1, which is at most 2, so on first or
                ' second down the style becomes "D".
                If (100 - yardline) <= 2 And Down < 3 Then
                    vcpuDplaystyle = "D"
                Else
                    vcpuDplaystyle = "NULL"
                End If
            ' The second quarter checks the goal-line stand first, so it wins over the late-clock
            ' branches below.
            Case 2
                If (100 - yardline) <= 2 And Down < 3 Then
                    vcpuDplaystyle = "D"
                ElseIf Timesb.Text = "0:15" Then
                    If (100 - yardline) > 98 Then
                        vcpuDplaystyle = "D"
                    ElseIf (100 - yardline) > 91 Then
                        vcpuDplaystyle = "C"
                    ElseIf (100 - yardline) > 57 Then
                        ' These three ranges all preset Prevent and leave the style "NULL". The
                        ' down-based step below normally replaces the preset. The later Distance >
                        ' 18 / 0:15 override brings Prevent back only when 100 - yardline is under
                        ' 60.
                        defenseeffect = 6
                    ElseIf (100 - yardline) > 50 Then
                        defenseeffect = 6
                    Else
                        defenseeffect = 6
                    End If
                ElseIf Timesb.Text = "0:30" And (Down < 3 Or Down = 3 And vTOL = 0) Then '1st/2nd downs
                    ' A defenseeffect preset with the style left "NULL" is replaced by the
                    ' down-based choice below. Only the "C" branch changes the later path.
                    If (100 - yardline) < 30 Then
                        defenseeffect = 1
                    ElseIf (100 - yardline) < 92 Then
                        vcpuDplaystyle = "C"
                    Else
                        vcpuDplaystyle = "NULL"
                    End If
                ElseIf Timesb.Text = "0:45" And vTOL < 3 And (Down = 1 Or Down = 2 And vTOL < 2) Then
                    If (100 - yardline) < 25 Then
                        defenseeffect = 1
                    ElseIf (100 - yardline) < 92 Then
                        vcpuDplaystyle = "C"
                    Else
                        vcpuDplaystyle = "NULL"
                    End If
                Else
                    vcpuDplaystyle = "NULL"
                End If
            ' The third quarter repeats the first-quarter rule: only a first- or second-down stand
            ' at 100 - yardline of 2 or less gives "D".
            Case 3
                If (100 - yardline) <= 2 And Down < 3 Then
                    vcpuDplaystyle = "D"
                Else
                    vcpuDplaystyle = "NULL"
                End If
            Case 4
                ' The fourth-quarter margin is vscore - hscore, so a negative value means the
                ' visitors trail. Example: vscore 10 and hscore 28 give -18, which falls in the
                ' 17-to-24 case.
                Select Case vscore - hscore
                    Case -1000 To -25 'when losing by 25 or more
                        ' The list matches only readings from 15:00 down to 10:00 in 15-second
                        ' steps. On third or fourth down inside that window the style stays
                        ' "NULL"; every other combination gets "D".
                        If Down > 2 And (Timesb.Text = "15:00" Or Timesb.Text = "14:45" Or Timesb.Text = "14:30" Or Timesb.Text = "14:15" Or Timesb.Text = "14:00" Or Timesb.Text = "13:45" Or Timesb.Text = "13:30" Or Timesb.Text = "13:15" Or Timesb.Text = "13:00" Or Timesb.Text = "12:45" Or Timesb.Text = "12:30" Or Timesb.Text = "12:15" Or Timesb.Text = "12:00" Or Timesb.Text = "11:45" Or Timesb.Text = "11:30" Or Timesb.Text = "11:15" Or Timesb.Text = "11:00" Or Timesb.Text = "10:45" Or Timesb.Text = "10:30" Or Timesb.Text = "10:15" Or Timesb.Text = "10:00") Then
                            vcpuDplaystyle = "NULL"
                        Else
                            vcpuDplaystyle = "D"
                        End If
                    ' Trailing by 17 to 24 stays "NULL" until the clock leaves the 15:00-10:00
                    ' readings.
                    Case -24 To -17 'when losing by 17 to 24
                        ' This is true whenever the clock shows none of the readings from 15:00 to
                        ' 10:00, which includes any reading that is not on the 15-second list.
                        If Timesb.Text <> "15:00" And Timesb.Text <> "14:45" And Timesb.Text <> "14:30" And Timesb.Text <> "14:15" And Timesb.Text <> "14:00" And Timesb.Text <> "13:45" And Timesb.Text <> "13:30" And Timesb.Text <> "13:15" And Timesb.Text <> "13:00" And Timesb.Text <> "12:45" And Timesb.Text <> "12:30" And Timesb.Text <> "12:15" And Timesb.Text <> "12:00" And Timesb.Text <> "11:45" And Timesb.Text <> "11:30" And Timesb.Text <> "11:15" And Timesb.Text <> "11:00" And Timesb.Text <> "10:45" And Timesb.Text <> "10:30" And Timesb.Text <> "10:15" And Timesb.Text <> "10:00" Then 'under 10:00 in the 4th quarter
                            If Down > 2 And (Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00") Then 'when between 9:45 and 6:00
                                vcpuDplaystyle = "NULL"
                            Else 'when between 5:45 and end of game
                                vcpuDplaystyle = "D"
                            End If
                        Else
                            vcpuDplaystyle = "NULL"
                        End If
                    ' Trailing by 1 to 16 matters only from 5:45 down to 0:15. Third and fourth
                    ' downs from 5:45 to 3:00 stay "NULL", and every other listed reading gets
                    ' "D".
                    Case -16 To -1 'when trailing narrowly
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            If Down > 2 And (Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00") Then
                                vcpuDplaystyle = "NULL"
                            Else
                                vcpuDplaystyle = "D"
                            End If
                        Else
                            vcpuDplaystyle = "NULL"
                        End If
                    ' A tie or a lead of up to 3 never sets a style in this quarter.
                    Case 0 To 3 'when tied or barely leading
                        vcpuDplaystyle = "NULL"
                    ' Leads of 4 to 7 and of 8 to 10 are handled the same way: "C" only from 2:45
                    ' down to 0:15.
                    Case 4 To 7 'when up the difference of two plays
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuDplaystyle = "C"
                        Else
                            vcpuDplaystyle = "NULL"
                        End If
                    Case 8 To 10
                        If Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuDplaystyle = "C"
                        Else
                            vcpuDplaystyle = "NULL"
                        End If
                    ' A lead of 11 to 16 widens the "C" window to 5:45 down to 0:15.
                    Case 11 To 16
                        If Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuDplaystyle = "C"
                        Else
                            vcpuDplaystyle = "NULL"
                        End If
                    ' A lead of 17 or more widens it to 9:45 down to 0:15. A margin outside -1000
                    ' to 2000 matches no case and leaves the style "NULL".
                    Case 17 To 2000 'when leading by 17+
                        If Timesb.Text = "9:45" Or Timesb.Text = "9:30" Or Timesb.Text = "9:15" Or Timesb.Text = "9:00" Or Timesb.Text = "8:45" Or Timesb.Text = "8:30" Or Timesb.Text = "8:15" Or Timesb.Text = "8:00" Or Timesb.Text = "7:45" Or Timesb.Text = "7:30" Or Timesb.Text = "7:15" Or Timesb.Text = "7:00" Or Timesb.Text = "6:45" Or Timesb.Text = "6:30" Or Timesb.Text = "6:15" Or Timesb.Text = "6:00" Or Timesb.Text = "5:45" Or Timesb.Text = "5:30" Or Timesb.Text = "5:15" Or Timesb.Text = "5:00" Or Timesb.Text = "4:45" Or Timesb.Text = "4:30" Or Timesb.Text = "4:15" Or Timesb.Text = "4:00" Or Timesb.Text = "3:45" Or Timesb.Text = "3:30" Or Timesb.Text = "3:15" Or Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                            vcpuDplaystyle = "C"
                        Else
                            vcpuDplaystyle = "NULL"
                        End If
                End Select
            ' Quarters 5 and above always use "NULL".
            Case 5 To 100
                vcpuDplaystyle = "NULL"
        End Select

        mainmenubutton.Text = "MAIN MENU"
        Dim vmomentumswing As Integer
        ' hraw(407) is read once as the momentum value. The direct tests use only its sign, while
        ' the dice tables select on its exact value from -2 to 2. Any other value matches no table
        ' case, so defenseeffect keeps whatever was set before.
        vmomentumswing = hraw(407)
        ' The second stage maps the style to a defense code. "D" gives Run (3) on first and second
        ' down or short yardage, and Pass (4) otherwise. When Distance is -1, 100 - yardline above
        ' 96 still gives Run.
        If vcpuDplaystyle = "D" Then
            If Down < 3 Then
                defenseeffect = 3
            ElseIf Distance = -1 Then
                If (100 - yardline) > 96 Then
                    defenseeffect = 3
                Else
                    defenseeffect = 4
                End If
            ElseIf Distance < 4 Then
                defenseeffect = 3
            Else
                defenseeffect = 4
            End If
        ElseIf vcpuDplaystyle = "C" Then
            ' For style "C" with Distance -1: 100 - yardline of 99 or 100 gives Run, under 94
            ' gives Pass, and 94 to 98 gives Normal.
            If Distance = -1 Then
                If (100 - yardline) > 98 Then
                    defenseeffect = 3
                ElseIf (100 - yardline) < 94 Then
                    defenseeffect = 4
                Else
                    defenseeffect = 1
                End If
            ElseIf Distance < 3 Or (100 - yardline) > 97 Then
                defenseeffect = 3
            ElseIf Distance = 4 Then
                defenseeffect = 1
            Else
                defenseeffect = 4
            End If
        Else
            ' With no style set, the call comes from the down, the distance and the momentum,
            ' often through Dice. Dice.Next(a, b) returns a to b - 1, so Next(1, 11) gives 1-10
            ' and Next(1, 101) gives 1-100.
            Select Case Down
                Case 1
                    If Distance = -1 Then
                        If (100 - yardline) > 98 Then
                            defenseeffect = 2
                        ElseIf (100 - yardline) > 95 Then
                            defenseeffect = 3
                        ElseIf (100 - yardline) > 91 Then
                            defenseeffect = 1
                        Else
                            ' Away from the goal line the sign of the momentum tilts the call:
                            ' positive gives Run, negative gives Pass, and zero gives Normal.
                            If vmomentumswing > 0 Then
                                defenseeffect = 3
                            ElseIf vmomentumswing < 0 Then
                                defenseeffect = 4
                            Else
                                defenseeffect = 1
                            End If
                        End If
                    ElseIf Distance < 3 Then
                        defenseeffect = 3
                    ElseIf Distance > 10 Then
                        Dim cracks As Integer
                        ' With positive momentum, cracks 1 gives Run, 2 gives Pass and 3-10 give
                        ' Normal, a 10%/10%/80% split. With zero or negative momentum no roll is
                        ' used.
                        cracks = Dice.Next(1, 11)
                        If vmomentumswing > 0 Then
                            If cracks = 1 Then
                                defenseeffect = 3
                            ElseIf cracks = 2 Then
                                defenseeffect = 4
                            Else
                                defenseeffect = 1
                            End If
                        ElseIf vmomentumswing < 0 Then
                            defenseeffect = 4
                        Else
                            defenseeffect = 1
                        End If
                    Else
                        Dim jot As Integer
                        ' jot picks from a percentage table by exact momentum. Example at -2: jot
                        ' 1-60 gives Pass (60%), 61-90 Normal (30%), 91-100 Run (10%). At +2 Run
                        ' takes 74%.
                        jot = Dice.Next(1, 101)
                        Select Case hraw(407)
                            Case -2
                                If jot < 61 Then
                                    defenseeffect = 4
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case -1
                                If jot < 51 Then
                                    defenseeffect = 4
                                ElseIf jot < 85 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case 0
                                If jot < 16 Then
                                    defenseeffect = 4
                                ElseIf jot < 40 Then
                                    defenseeffect = 3
                                Else
                                    defenseeffect = 1
                                End If
                            Case 1
                                If jot < 61 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                            Case 2
                                If jot < 75 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                        End Select
                    End If
                ' On second down with Distance -1: 100 - yardline above 96 gives Run, 93 to 96
                ' depends on momentum and a roll, and anything else gives Pass.
                Case 2
                    If Distance = -1 Then
                        If (100 - yardline) > 96 Then
                            defenseeffect = 3
                        ElseIf (100 - yardline) > 92 Then
                            If vmomentumswing < 0 Then
                                defenseeffect = 4
                            Else
                                Dim clicker As Integer
                                ' Dice.Next(1, 10) yields 1-9, so clicker < 7 gives Normal 6 times
                                ' in 9 and Run 3 times in 9.
                                clicker = Dice.Next(1, 10)
                                If clicker < 7 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            End If
                        Else
                            defenseeffect = 4
                        End If
                    ElseIf Distance < 4 Then
                        Dim clicker As Integer
                        ' With negative momentum: 1-3 give Pass, 4-7 Normal, 8-10 Run (30/40/30).
                        ' With zero momentum: 1-6 give Run, 7-9 Normal, 10 Pass. Positive momentum
                        ' ignores the roll and gives Run.
                        clicker = Dice.Next(1, 11)
                        If vmomentumswing < 0 Then
                            If clicker < 4 Then
                                defenseeffect = 4
                            ElseIf clicker < 8 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 3
                            End If
                        ElseIf vmomentumswing > 0 Then
                            defenseeffect = 3
                        Else
                            If clicker < 7 Then
                                defenseeffect = 3
                            ElseIf clicker < 10 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        End If
                    ElseIf Distance > 6 Then
                        Dim clicker As Integer
                        clicker = Dice.Next(1, 11)
                        If vmomentumswing < 0 Then
                            defenseeffect = 4
                        ElseIf vmomentumswing > 0 Then
                            If clicker < 6 Then
                                defenseeffect = 3
                            ElseIf clicker < 9 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        Else
                            If clicker < 4 Then
                                defenseeffect = 3
                            ElseIf clicker < 8 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        End If
                    Else
                        Dim jot As Integer
                        ' This is the same shape as the first-down table with slightly different
                        ' cut points. Example at momentum 0: jot 1-15 gives Pass, 16-31 Run,
                        ' 32-100 Normal.
                        jot = Dice.Next(1, 101)
                        Select Case hraw(407)
                            Case -2
                                If jot < 61 Then
                                    defenseeffect = 4
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case -1
                                If jot < 51 Then
                                    defenseeffect = 4
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case 0
                                If jot < 16 Then
                                    defenseeffect = 4
                                ElseIf jot < 32 Then
                                    defenseeffect = 3
                                Else
                                    defenseeffect = 1
                                End If
                            Case 1
                                If jot < 51 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                            Case 2
                                If jot < 68 Then
                                    defenseeffect = 3
                                ElseIf jot < 91 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                        End Select
                    End If
                ' Third and fourth downs reuse the same pattern. When the distance is over 4, the
                ' result is always Pass.
                Case 3 To 4
                    If Distance = -1 Then
                        ' CInt converts PATBOX's selected item, so that item must be numeric. The
                        ' test holds when yardline equals the selected value, or when 100 -
                        ' yardline is 99.
                        If (100 - yardline) = 99 Or (100 - yardline) = 100 - CInt(My.Forms.TeamSelect.PATBOX.SelectedItem) Then
                            defenseeffect = 3
                        Else
                            If (100 - yardline) > 96 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        End If
                    ElseIf Distance < 3 Then
                        Dim clicker As Integer
                        ' With negative momentum: 1-5 give Run, 6-9 Normal, 10 Pass. With zero
                        ' momentum: 1-8 give Run, 9-10 Normal. Positive momentum gives Run.
                        clicker = Dice.Next(1, 11)
                        If vmomentumswing > 0 Then
                            defenseeffect = 3
                        ElseIf vmomentumswing < 0 Then
                            If clicker < 6 Then
                                defenseeffect = 3
                            ElseIf clicker < 10 Then
                                defenseeffect = 1
                            Else
                                defenseeffect = 4
                            End If
                        Else
                            If clicker < 9 Then
                                defenseeffect = 3
                            Else
                                defenseeffect = 1
                            End If
                        End If
                    ElseIf Distance > 4 Then
                        defenseeffect = 4
                    Else
                        Dim jot As Integer
                        ' This branch is reached only when Distance is exactly 3 or 4. At zero or
                        ' negative momentum it leans to Pass (74% at -2, since jot 1-74
                        ' qualifies). At positive momentum it spreads across Run, Normal and Pass.
                        jot = Dice.Next(1, 101)
                        Select Case hraw(407)
                            Case -2
                                If jot < 75 Then
                                    defenseeffect = 4
                                ElseIf jot < 95 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case -1
                                If jot < 70 Then
                                    defenseeffect = 4
                                ElseIf jot < 93 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 3
                                End If
                            Case 0
                                If jot < 65 Then
                                    defenseeffect = 4
                                ElseIf jot < 75 Then
                                    defenseeffect = 3
                                Else
                                    defenseeffect = 1
                                End If
                            Case 1
                                If jot < 31 Then
                                    defenseeffect = 3
                                ElseIf jot < 71 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                            Case 2
                                If jot < 45 Then
                                    defenseeffect = 3
                                ElseIf jot < 67 Then
                                    defenseeffect = 1
                                Else
                                    defenseeffect = 4
                                End If
                        End Select
                    End If
            End Select
        End If
        ' The third stage applies overrides in order, and each can undo the one before it. Any
        ' distance over 18 forces Prevent. So does a 0:15 reading when 100 - yardline is under 60,
        ' in quarter 2, or in a later quarter while the visitors lead.
        If Distance > 18 Or (Timesb.Text = "0:15" And (100 - yardline) < 60 And (qtr = 2 Or qtr > 3 And hscore < vscore)) Then
            defenseeffect = 6
        End If
        ' This uses the same spot test as the fourth-down case above, but only when the ball-on
        ' display reads "G". It forces Goal Line over everything set so far.
        If ballOnsb.Text = "G" And ((100 - yardline) = 100 - CInt(My.Forms.TeamSelect.PATBOX.SelectedItem) Or (100 - yardline) = 99) Then 'chooses goal line defense when in position to block
            defenseeffect = 2
        End If
        ' Distancesb.Text is compared as text, so only a display of exactly "1" counts. spikes 1
        ' or 2 out of 1-10 gives the 20%.
        If Distancesb.Text = "1" And (100 - yardline) > 50 Then 'switches to goal line defense 20% of the time on short yardage
            Dim spikes As Integer
            spikes = Dice.Next(1, 11)
            If spikes <= 2 Then
                defenseeffect = 2
            End If
        End If

        Dim num As Integer
        ' num is drawn before the test, so Dice advances here on every call, whether or not the
        ' call is Pass.
        num = Dice.Next(1, 101) 'declares defense option
        If defenseeffect = 4 Then 'chooses defense option 5 in a select few cases
            ' The Then block is empty, so a lead above 27 keeps the Pass call unchanged.
            If vscore > hscore + 27 Then 'when the CPU leads by a wide margin, pass defense never switches
            Else
                ' hraw(409) is matched as text. "Low" blitzes on 70% of rolls when 100 - yardline
                ' is under 15 or between 61 and 75, and on 15% elsewhere. "Mid" uses 85% and 30%.
                ' Any other value uses 95% and 40%.
                Select Case hraw(409)
                    Case "Low"
                        If (100 - yardline) < 15 And num < 71 Then
                            defenseeffect = 5
                        ElseIf (100 - yardline) < 76 And (100 - yardline) > 60 And num < 71 Then
                            defenseeffect = 5
                        ElseIf num <= 15 Then
                            defenseeffect = 5
                        End If
                    Case "Mid"
                        If (100 - yardline) < 15 And num < 86 Then
                            defenseeffect = 5
                        ElseIf (100 - yardline) < 76 And (100 - yardline) > 60 And num < 86 Then
                            defenseeffect = 5
                        ElseIf num <= 30 Then
                            defenseeffect = 5
                        End If
                    Case Else
                        If (100 - yardline) < 15 And num < 96 Then
                            defenseeffect = 5
                        ElseIf (100 - yardline) < 76 And (100 - yardline) > 60 And num < 96 Then
                            defenseeffect = 5
                        ElseIf num <= 40 Then
                            defenseeffect = 5
                        End If
                End Select
            End If
        End If
        If defenseeffect = 4 Then
            ' This applies only to a Pass call that survived the blitz step. It needs quarter 4 or
            ' later, a visitors' lead of 10 or more, 100 - yardline of at most 70, and more than 9
            ' yards to go.
            If qtr > 3 And vscore > hscore + 9 And (100 - yardline) <= 70 And Distance > 9 Then 'when winning late in the 4th quarter, they will sometimes choose prevent defense
                Dim pigskin As Integer
                pigskin = Dice.Next(1, 101)
                ' Readings from 7:00 to 4:00 switch to Prevent on 5% of rolls, and readings from
                ' 3:45 to 0:15 on 33%. Any other reading keeps Pass.
                Select Case Timesb.Text
                    Case "7:00", "6:45", "6:30", "6:15", "6:00", "5:45", "5:30", "5:15", "5:00", "4:45", "4:30", "4:15", "4:00"
                        If pigskin <= 5 Then
                            defenseeffect = 6
                        End If
                    Case "3:45", "3:30", "3:15", "3:00", "2:45", "2:30", "2:15", "2:00", "1:45", "1:30", "1:15", "1:00", "0:45", "0:30", "0:15"
                        If pigskin <= 33 Then
                            defenseeffect = 6
                        End If
                End Select
            End If
        End If
        Dim findgame_var As Integer
        ' Three draws in ten turn a Pass or Blitz call into Normal on first or second down with
        ' 1-8 yards to go.
        findgame_var = Dice.Next(1, 11)
        If findgame_var <= 3 And (defenseeffect = 4 Or defenseeffect = 5) And Distance > 0 And Distance < 9 And Down < 3 Then
            defenseeffect = 1
        End If
        ' The rolling counts correct the call. Run becomes Pass when rolling5passcount is 5 and
        ' Normal when it is 4; any other count keeps Run.
        If defenseeffect = 3 Then
            Select Case rolling5passcount
                Case 5
                    defenseeffect = 4
                Case 4
                    defenseeffect = 1
                Case Else
                    defenseeffect = 3
            End Select
        ElseIf defenseeffect = 4 Or defenseeffect = 5 Then
            ' A Pass or Blitz call becomes Run when rolling5runcount is 5 and Normal when it is 4.
            ' Otherwise it is left as is.
            Select Case rolling5runcount
                Case 5
                    defenseeffect = 3
                Case 4
                    defenseeffect = 1
            End Select
        ElseIf defenseeffect = 1 Then
            ' A Normal call checks the pass count first. So if both counts exceed 3, the call
            ' becomes Pass, not Run.
            If rolling5passcount > 3 Then
                defenseeffect = 4
            ElseIf rolling5runcount > 3 Then
                defenseeffect = 3
            End If
        End If
        ' These two checks run last, so no earlier step can leave Normal, Goal Line or Run in
        ' place with more than 12 yards to go, or on third or fourth down with more than 6. Blitz
        ' and Prevent are not touched.
        If Distance > 12 And (defenseeffect = 1 Or defenseeffect = 2 Or defenseeffect = 3) Then
            defenseeffect = 4
        End If
        If Down > 2 And Distance > 6 And (defenseeffect = 1 Or defenseeffect = 2 Or defenseeffect = 3) Then
            defenseeffect = 4
        End If
        ' This is where the codes become labels. Any value outside 1-5 shows "Prevent Defense",
        ' which is how code 6 is displayed.
        If defenseeffect = 1 Then
            Defensivechoice.Text = "Normal Defense"
        ElseIf defenseeffect = 2 Then
            Defensivechoice.Text = "Goal Line Defense"
        ElseIf defenseeffect = 3 Then
            Defensivechoice.Text = "Run Defense"
        ElseIf defenseeffect = 4 Then
            Defensivechoice.Text = "Pass Defense"
        ElseIf defenseeffect = 5 Then
            Defensivechoice.Text = "Blitzing Defense"
        Else
            Defensivechoice.Text = "Prevent Defense"
        End If
        k = pbp.Text
        ' Substring(Length - 5, 5) needs pbp.Text to be at least five characters long, or it
        ' throws. The result is compared with "knee." below.
        k = k.Substring(k.Length - 5, 5)
        ' The timeout decision runs only when promptstatus is "vtimeout". It resets to "none"
        ' first, so each prompt is used once.
        If promptstatus = "vtimeout" Then
            promptstatus = "none"

            ' In the second quarter a timeout is considered only from 3:00 down to 0:15.
            If qtr = 2 Then
                If Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                    ' A fourth down at 0:30 always takes the timeout. The next branch needs 100 -
                    ' yardline under 50, the visitors not ahead by 30 or more, and fourth down or
                    ' more than 10 yards to go.
                    If Timesb.Text = "0:30" And Down = 4 Then
                        cpudtimeout = 1
                    ElseIf (100 - yardline) < 50 And hscore + 30 > vscore And (Down = 4 Or Distance > 10) Then
                        ' The empty Then skips the timeout when the last play ended in "knee." on
                        ' an early down at 0:30 or 0:15.
                        If k = "knee." And Down <= 3 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                        Else
                            cpudtimeout = 1
                        End If
                    ElseIf (100 - yardline) < 20 And hscore + 30 > vscore And Down > 1 And hscore + 24 > vscore Then 'when set on 2-4 on the opponents side of the field by a hair, the CPU will use a timeout to defend the FG
                        If k = "knee." And Down <= 2 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                        Else
                            cpudtimeout = 1
                        End If
                    Else
                    End If
                End If
            ElseIf qtr > 3 Then
                ' In the fourth quarter and later the same 3:00 window applies.
                If Timesb.Text = "3:00" Or Timesb.Text = "2:45" Or Timesb.Text = "2:30" Or Timesb.Text = "2:15" Or Timesb.Text = "2:00" Or Timesb.Text = "1:45" Or Timesb.Text = "1:30" Or Timesb.Text = "1:15" Or Timesb.Text = "1:00" Or Timesb.Text = "0:45" Or Timesb.Text = "0:30" Or Timesb.Text = "0:15" Then
                    ' The first six branches are empty and act as vetoes, so a timeout is taken
                    ' only when none of them match. Example: trailing by 26 or more (hscore - 25 >
                    ' vscore) never calls one.
                    If hscore - 25 > vscore Then
                    ElseIf hscore - 16 > vscore And (Timesb.Text = "0:15" Or Timesb.Text = "0:30" Or Timesb.Text = "0:45" Or Timesb.Text = "1:00" Or Timesb.Text = "1:15" Or Timesb.Text = "1:30") Then
                    ElseIf hscore - 8 > vscore And (Timesb.Text = "0:15" Or Timesb.Text = "0:30") Then
                    ElseIf vscore > hscore And vscore - 8 > hscore Then
                    ElseIf k = "knee." And Down <= 2 And (Timesb.Text = "0:30" Or Timesb.Text = "0:15") Then
                    ElseIf vscore < hscore And Down < 4 And Timesb.Text = "0:15" Then
                    ElseIf vscore >= hscore And hscore + 3 >= vscore And (100 - yardline) > 77 And Timesb.Text <> "0:15" Then 'when tied or leading narrowly with the opponent in the red zone
                        cpudtimeout = 1
                    ElseIf Down = 4 And hscore > vscore Or hscore > vscore And Distance > 10 Then 'when losing on 4th down or facing long yardage
                        cpudtimeout = 1
                    ElseIf vscore + 8 < hscore And vscore + 16 >= hscore And Timesb.Text <> "0:15" Then '2 scores or less behind
                        cpudtimeout = 1
                    ElseIf vscore < hscore And vscore + 8 >= hscore Then '1 score or less behind
                        cpudtimeout = 1
                    End If
                End If
            End If
        End If
        ' A timeout hands control back. vdefensecpucontrolled is cleared and VTIMEOUT_Click is
        ' called with no sender or event arguments. Without a timeout, the defense is locked in
        ' and play moves on.
        If cpudtimeout = 1 Then
            vdefensecpucontrolled = 0
            VTIMEOUT_Click(Nothing, Nothing)
        Else
            defenseisset = True
            hQBCombobox1.Visible = False

            ' With a running clock, Clock() runs first and the flags below are read after it, in
            ' priority order: half over, game over, two-minute warning, quarter end, safety kick,
            ' next play.
            If clockRunning Then
                Clock()
                If halfover = 1 Then
                    clockRunning = False
                    halftimeSTART = True
                    Timer3.Enabled = True
                    Timer3.Start()
                ElseIf gameover = -1 Then
                    clockRunning = False
                    game_is_over = True
                    Timer3.Start()
                ElseIf Time = "2:00" And qtr Mod 2 = 0 Then '2 minute warning math
                    clockRunning = False
                    twominutewarning = True
                    hcpuotimecheck = False
                    ' When a safety kick is pending at the warning, the kick starts instead of the
                    ' next play.
                    If safetykick = 1 Then '2 minute warning and safety kick at the same time
                        safetykick = 0
                        safetykickSTART = True
                    Else
                        nextPlayQBpicker = True
                        Timer3.Start()
                    End If
                ElseIf Time = "0:00" And safetykick = 1 Then 'handles the safety kick at the end of the quarter
                    ' At 0:00 a pending safety kick is started, and Timer3 is not started on this
                    ' path.
                    clockRunning = False
                    quarter_is_over = True
                    safetykick = 0
                    safetykickSTART = True
                ElseIf Time = "0:00" Then
                    clockRunning = False
                    quarter_is_over = True
                    hcpuotimecheck = False
                    nextPlayQBpicker = True
                    Timer3.Start()
                ElseIf safetykick = 1 Then 'handles a safety kick if the play was not the end of the half/game and the CPU is defending the safety kick
                    safetykick = 0
                    safetykickSTART = True
                    clockRunning = False
                Else
                    ' When hocontrol is False, the computer runs the offense: Timer3 starts at
                    ' speeed times 1.1, and the product is converted to Integer when assigned to
                    ' Interval.
                    If hocontrol = False Then 'skips the play timer if the CPU is on the defensive side of the ball
                        hcpuotimecheck = False
                        startthecpu = True
                        Timer3.Interval = speeed * 1.1
                        Timer3.Start()
                    Else
                        ' Otherwise the home player picks the play, so the play buttons are shown.
                        Run.Visible = True
                        PASS.Visible = True
                        SPECIAL.Visible = True
                        QBKNEEL.Visible = True
                        ' And binds tighter than Or. Kneeling is disabled when yardline is under 2
                        ' with the visitors' possession marker shown, or above 98 with the home
                        ' marker shown.
                        If yardline < 2 And vposssb.Visible = True Or yardline > 98 And hposssb.Visible Then
                            QBKNEEL.Enabled = False
                        Else
                            QBKNEEL.Enabled = True
                        End If
                    End If
                End If
            Else
                ' Without a running clock, the same safety-kick and next-play handling runs, but
                ' Clock() and the end-of-period checks are skipped.
                If safetykick = 1 Then 'handles a safety kick if the play was not the end of the half/game and the CPU is defending the safety kick
                    safetykick = 0
                    safetykickSTART = True
                    clockRunning = False
                Else
                    If hocontrol = False Then 'skips the play timer if the CPU is on the defensive side of the ball
                        hcpuotimecheck = False
                        startthecpu = True
                        Timer3.Interval = speeed * 1.1
                        Timer3.Start()
                    Else
                        Run.Visible = True
                        PASS.Visible = True
                        SPECIAL.Visible = True
                        QBKNEEL.Visible = True
                        If yardline < 2 And vposssb.Visible = True Or yardline > 98 And hposssb.Visible Then
                            QBKNEEL.Enabled = False
                        Else
                            QBKNEEL.Enabled = True
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class
